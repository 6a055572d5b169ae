Option Strict Off
Option Explicit On

' Typed DataSet DsArticulosTPVVending: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsArticulosTPVVending

    ''' <summary>
    ''' Holds five typed tables for the vending profile views inside one DataSet, plus one relation
    ''' linking the department table to the associated-department table. The constructor runs
    ''' InitClass, which creates each table, and each table's own InitClass builds its columns and
    ''' key, followed by the relation. Private fields cache each table and the relation for the
    ''' typed properties. InitVars re-binds those fields by name after Clone or after any table or
    ''' relation is removed. Row classes read columns through typed properties that turn a failed
    ''' DBNull cast into StrongTypingException, and each table re-raises the base row events as
    ''' typed events carrying the typed row.
    ''' </summary>
    Private tableVistaVendingProporciones As VistaVendingProporcionesDataTable

    ''' <summary>
    ''' Like the field above, each of these table fields is set in InitClass and re-read by name in
    ''' InitVars. The read-only table properties return them as they stand, with no lookup of their
    ''' own.
    ''' </summary>
    Private tableProporcionesVending As ProporcionesVendingDataTable
    Private tableVistaVendingDepartamentosPerfil As VistaVendingDepartamentosPerfilDataTable
    Private tableVistaVendingDepartamentosAsociadosPerfil As VistaVendingDepartamentosAsociadosPerfilDataTable
    Private tableVistaVendingArticulosPerfil As VistaVendingArticulosPerfilDataTable

    ''' <summary>
    ''' Cached relation between the department table and the associated-department table on
    ''' Cod_Departamento. InitVars reloads it from Relations by its name, so it becomes Nothing once
    ''' that relation is removed.
    ''' </summary>
    Private relationVistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil As Global.System.Data.DataRelation


    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override, starting at IncludeSchema. Clone
    ''' copies it across, so a set switched to ExcludeSchema yields a clone that is also
    ''' ExcludeSchema rather than the IncludeSchema its own InitClass sets.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit bracket, then subscribes SchemaChanged to both
    ''' the table and relation collections so that later removals re-sync the cached fields. The
    ''' handlers are attached after InitClass, so the additions made while building never reach
    ''' SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' One handler instance serves both collections. SchemaChanged does not look at the sender,
        ' so a removal from either collection re-reads every table field and the relation field.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed access to the VistaVendingProporciones table, hidden from property browsers and
    ''' serialized by content for designers. It returns the cached field, so it reflects the last
    ''' InitVars rather than a fresh lookup in Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaVendingProporciones() As VistaVendingProporcionesDataTable
        Get
            Return Me.tableVistaVendingProporciones
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the other table properties: it returns the cached ProporcionesVending table,
    ''' which is Nothing once that table has been removed from Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProporcionesVending() As ProporcionesVendingDataTable
        Get
            Return Me.tableProporcionesVending
        End Get
    End Property

    ''' <summary>
    ''' Parent side of the department relation. Rows in this table are keyed by Cod_Departamento
    ''' alone.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaVendingDepartamentosPerfil() As VistaVendingDepartamentosPerfilDataTable
        Get
            Return Me.tableVistaVendingDepartamentosPerfil
        End Get
    End Property

    ''' <summary>
    ''' Child side of the department relation. This table has no key or unique constraint of its
    ''' own, so repeated rows are accepted.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaVendingDepartamentosAsociadosPerfil() As VistaVendingDepartamentosAsociadosPerfilDataTable
        Get
            Return Me.tableVistaVendingDepartamentosAsociadosPerfil
        End Get
    End Property

    ''' <summary>
    ''' Article table keyed by Cod_Articulo, reached through the cached field like the others.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaVendingArticulosPerfil() As VistaVendingArticulosPerfilDataTable
        Get
            Return Me.tableVistaVendingArticulosPerfil
        End Get
    End Property

    ''' <summary>
    ''' Stores the mode in a plain field rather than leaving it to the base. InitClass resets it to
    ''' IncludeSchema, and Clone copies it onto the new set.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Re-exposes the base collection unchanged. Removing a table through it triggers SchemaChanged
    ''' and so a re-read of every typed field.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same for relations. Removing the department relation here leaves the cached relation field
    ''' Nothing after the re-read.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Override the base DataSet calls when it needs the derived schema built. It runs the same
    ''' InitClass as the constructor but attaches no SchemaChanged handlers, so removals on an
    ''' instance built this way do not re-sync the cached fields.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Clones the schema through the base, then calls InitVars so every typed field of the clone is
    ''' looked up by name in the clone's own collections. The serialization mode is copied last so
    ''' the clone keeps the source's setting.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone returns an instance of the runtime type, so the cast to
        ' DsArticulosTPVVending holds here.
        Dim cln As DsArticulosTPVVending = CType(MyBase.Clone,DsArticulosTPVVending)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload used by SchemaChanged and Clone. It asks for each table's column fields
    ''' to be re-read as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads each table field from Tables by name. When initTable is True, it also lets each
    ''' table re-read its column fields, then it reloads the relation. A name with no table yields
    ''' Nothing for that field and skips its column step. A table stored under the name but of
    ''' another class makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVistaVendingProporciones = CType(MyBase.Tables("VistaVendingProporciones"),VistaVendingProporcionesDataTable)
        ' With initTable False, only the table references change. The column fields inside each
        ' table keep whatever they held.
        If (initTable = true) Then
            ' Guard for a removed or never-added table, since calling InitVars on Nothing would
            ' throw NullReferenceException.
            If (Not (Me.tableVistaVendingProporciones) Is Nothing) Then
                Me.tableVistaVendingProporciones.InitVars
            End If
        End If
        ' Same lookup, cast and optional column re-read for the ProporcionesVending table.
        Me.tableProporcionesVending = CType(MyBase.Tables("ProporcionesVending"),ProporcionesVendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProporcionesVending) Is Nothing) Then
                Me.tableProporcionesVending.InitVars
            End If
        End If
        ' Department table lookup. Its InitVars re-binds the Cod_Departamento column that the
        ' relation uses as its parent key.
        Me.tableVistaVendingDepartamentosPerfil = CType(MyBase.Tables("VistaVendingDepartamentosPerfil"),VistaVendingDepartamentosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaVendingDepartamentosPerfil) Is Nothing) Then
                Me.tableVistaVendingDepartamentosPerfil.InitVars
            End If
        End If
        ' Associated-department table lookup. Its InitVars re-binds the child key column of the
        ' relation.
        Me.tableVistaVendingDepartamentosAsociadosPerfil = CType(MyBase.Tables("VistaVendingDepartamentosAsociadosPerfil"),VistaVendingDepartamentosAsociadosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaVendingDepartamentosAsociadosPerfil) Is Nothing) Then
                Me.tableVistaVendingDepartamentosAsociadosPerfil.InitVars
            End If
        End If
        ' Article table lookup, handled exactly like the others.
        Me.tableVistaVendingArticulosPerfil = CType(MyBase.Tables("VistaVendingArticulosPerfil"),VistaVendingArticulosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaVendingArticulosPerfil) Is Nothing) Then
                Me.tableVistaVendingArticulosPerfil.InitVars
            End If
        End If
        ' Looked up by the fixed relation name. If no relation has that name, the field becomes
        ' Nothing.
        Me.relationVistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil = Me.Relations("VistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil")
    End Sub

    ''' <summary>
    ''' Defines the set's identity and schema in a fixed order: set-level settings first, then the
    ''' five tables, then the relation. The relation must come last because it needs both department
    ''' tables' Cod_Departamento columns to exist already.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsArticulosTPVVending"
        Me.Prefix = ""
        ' XML namespace written with the set. The table copy constructors compare against the
        ' set's namespace to decide whether a table keeps its own.
        Me.Namespace = "http://tempuri.org/DsArticulosTPVVending.xsd"
        ' With EnforceConstraints True, the unique keys on the department and article tables are
        ' checked as each row is added or changed, not only at the end of a load.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are added in this order, which is also their index order in a freshly built set:
        ' VistaVendingProporciones at 0 through VistaVendingArticulosPerfil at 4.
        Me.tableVistaVendingProporciones = New VistaVendingProporcionesDataTable()
        MyBase.Tables.Add(Me.tableVistaVendingProporciones)
        Me.tableProporcionesVending = New ProporcionesVendingDataTable()
        MyBase.Tables.Add(Me.tableProporcionesVending)
        Me.tableVistaVendingDepartamentosPerfil = New VistaVendingDepartamentosPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaVendingDepartamentosPerfil)
        Me.tableVistaVendingDepartamentosAsociadosPerfil = New VistaVendingDepartamentosAsociadosPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaVendingDepartamentosAsociadosPerfil)
        Me.tableVistaVendingArticulosPerfil = New VistaVendingArticulosPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaVendingArticulosPerfil)
        ' Each department of the profile with the sub-departments it shows.
        Me.relationVistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil = New Global.System.Data.DataRelation("VistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil", New Global.System.Data.DataColumn() {Me.tableVistaVendingDepartamentosPerfil.Cod_DepartamentoColumn}, New Global.System.Data.DataColumn() {Me.tableVistaVendingDepartamentosAsociadosPerfil.Cod_DepartamentoColumn}, false)
        ' createConstraints is False, so adding the relation puts no foreign key on the child
        ' table and no extra unique constraint on the parent. For example, a child row with
        ' Cod_Departamento 99 is accepted even when no parent has 99. GetChildRows on a parent
        ' with code 10 returns each child whose Cod_Departamento is 10, whatever its Perfil.
        Me.Relations.Add(Me.relationVistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil)
    End Sub

    ''' <summary>
    ''' Reacts only to removals from either collection. Each removal re-reads every cached field by
    ''' name, so a removed table or relation shows as Nothing through its property. Additions,
    ''' including re-adding a table under the same name after a removal, are picked up only at the
    ''' next removal or Clone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the four typed row events on the department table. The argument carries the
    ''' typed row and the DataRowAction taken from the base event.
    ''' </summary>
    Public Delegate Sub VistaVendingDepartamentosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaVendingDepartamentosPerfilRowChangeEvent)
    Partial Public Class VistaVendingDepartamentosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaVendingDepartamentosPerfilRow)

        ''' <summary>
        ''' Column fields are set twice in a table's life: created in InitClass, then re-bound by
        ''' name in InitVars after a clone or a set-level re-sync. The Column properties and the row
        ''' accessors read them directly.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Private columnCod_Departamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnCon_SubDepartamentos As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3_Vending As Global.System.Data.DataColumn

        Private columnRuta_Grafico_Vending As Global.System.Data.DataColumn

        Private columnColor_Fondo_Vending As Global.System.Data.DataColumn

        Private columnColor_Letra1_Vending As Global.System.Data.DataColumn

        Private columnTamanyo_PLUS_Vending As Global.System.Data.DataColumn

        Private columnColor_Fondo_Vending_Packs As Global.System.Data.DataColumn

        Private columnColor_Letra1_Vending_Packs As Global.System.Data.DataColumn

        Private columnColor_Borde_Vending As Global.System.Data.DataColumn

        Private columnColor_Borde_Vending_Packs As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor for a table of its own. It sets the fixed table name, then builds the
        ''' columns and the primary key inside BeginInit/EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaVendingDepartamentosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy constructor that takes only table-level settings from another table, not its
        ''' columns or rows, so the column fields stay Nothing until InitVars runs on a table that
        ''' has the columns. It reads table.DataSet, so the source table must belong to a DataSet or
        ''' the comparisons throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' set's value. Otherwise this table keeps inheriting them from whatever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, such as es-ES against en-US, rather than by
            ' object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the set holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields without a lookup. They are Nothing only before
        ''' InitClass or when InitVars finds no column under the name.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        ''' <summary>
        ''' Parent key column of the department relation. The associated-department table links to
        ''' rows here through it.
        ''' </summary>
        Public ReadOnly Property Cod_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        Public ReadOnly Property Con_SubDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_SubDepartamentos
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3_Vending
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Letra1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra1_Vending
            End Get
        End Property

        Public ReadOnly Property Tamanyo_PLUS_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_PLUS_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Vending_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Vending_Packs
            End Get
        End Property

        Public ReadOnly Property Color_Letra1_Vending_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra1_Vending_Packs
            End Get
        End Property

        Public ReadOnly Property Color_Borde_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Borde_Vending_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Vending_Packs
            End Get
        End Property

        ''' <summary>
        ''' Row count taken from Rows, which includes rows marked Deleted until changes are
        ''' accepted. Hidden from property browsers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, in insertion order rather than by Posicion. An index outside 0
        ''' to Count - 1 throws IndexOutOfRangeException, and a row in Deleted state is still
        ''' returned.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaVendingDepartamentosPerfilRow
            Get
                Return CType(Me.Rows(index),VistaVendingDepartamentosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. Each fires
        ''' from the matching On override, after the base event.
        ''' </summary>
        Public Event VistaVendingDepartamentosPerfilRowChanging As VistaVendingDepartamentosPerfilRowChangeEventHandler

        Public Event VistaVendingDepartamentosPerfilRowChanged As VistaVendingDepartamentosPerfilRowChangeEventHandler

        Public Event VistaVendingDepartamentosPerfilRowDeleting As VistaVendingDepartamentosPerfilRowChangeEventHandler

        Public Event VistaVendingDepartamentosPerfilRowDeleted As VistaVendingDepartamentosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewVistaVendingDepartamentosPerfilRow. Rows.Add refuses a row from
        ''' another table, and throws if Cod_Departamento is DBNull or already present.
        ''' </summary>
        Public Overloads Sub AddVistaVendingDepartamentosPerfilRow(ByVal row As VistaVendingDepartamentosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from one value per column and adds it. The parameters map to columns purely
        ''' by position, so they must follow InitClass's column order.
        ''' </summary>
        Public Overloads Function AddVistaVendingDepartamentosPerfilRow(ByVal Perfil As Decimal, ByVal Posicion As Decimal, ByVal Cod_Departamento As Decimal, ByVal Descripcion As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Con_SubDepartamentos As Boolean, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Tamanyo_PLUS_Vending As Decimal, ByVal Color_Fondo_Vending_Packs As Integer, ByVal Color_Letra1_Vending_Packs As Integer, ByVal Color_Borde_Vending As Integer, ByVal Color_Borde_Vending_Packs As Integer) As VistaVendingDepartamentosPerfilRow
            Dim rowVistaVendingDepartamentosPerfilRow As VistaVendingDepartamentosPerfilRow = CType(Me.NewRow,VistaVendingDepartamentosPerfilRow)
            ' Array order is the column order: Perfil, Posicion, Cod_Departamento, Descripcion and
            ' so on, ending with Color_Borde_Vending_Packs. Passing Nothing for a String argument
            ' stores the column default, which is DBNull here because InitClass sets no defaults.
            Dim columnValuesArray() As Object = New Object() {Perfil, Posicion, Cod_Departamento, Descripcion, Nivel_Impresion, Tipo_Agrupacion_General, Con_SubDepartamentos, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs, Color_Letra1_Vending_Packs, Color_Borde_Vending, Color_Borde_Vending_Packs}
            ' Assigning ItemArray to the detached row only fills its values. The key checks run at
            ' Rows.Add below.
            rowVistaVendingDepartamentosPerfilRow.ItemArray = columnValuesArray
            ' If Cod_Departamento 10 is already present, this throws ConstraintException, leaving
            ' the new row detached and the table unchanged.
            Me.Rows.Add(rowVistaVendingDepartamentosPerfilRow)
            Return rowVistaVendingDepartamentosPerfilRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
        ''' binds this clone's column fields to its own copied columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaVendingDepartamentosPerfilDataTable = CType(MyBase.Clone,VistaVendingDepartamentosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory the base class calls when it needs a new instance of this typed table, as in
        ''' Clone, so copies keep the typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaVendingDepartamentosPerfilDataTable()
        End Function

        ''' <summary>
        ''' Re-binds each column field by exact name. A name missing from Columns leaves its field
        ''' Nothing, and typed access to that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnCon_SubDepartamentos = MyBase.Columns("Con_SubDepartamentos")
            Me.columnDesc_Grafico_Lin1_Vending = MyBase.Columns("Desc_Grafico_Lin1_Vending")
            Me.columnDesc_Grafico_Lin2_Vending = MyBase.Columns("Desc_Grafico_Lin2_Vending")
            Me.columnDesc_Grafico_Lin3_Vending = MyBase.Columns("Desc_Grafico_Lin3_Vending")
            Me.columnRuta_Grafico_Vending = MyBase.Columns("Ruta_Grafico_Vending")
            Me.columnColor_Fondo_Vending = MyBase.Columns("Color_Fondo_Vending")
            Me.columnColor_Letra1_Vending = MyBase.Columns("Color_Letra1_Vending")
            Me.columnTamanyo_PLUS_Vending = MyBase.Columns("Tamanyo_PLUS_Vending")
            Me.columnColor_Fondo_Vending_Packs = MyBase.Columns("Color_Fondo_Vending_Packs")
            Me.columnColor_Letra1_Vending_Packs = MyBase.Columns("Color_Letra1_Vending_Packs")
            Me.columnColor_Borde_Vending = MyBase.Columns("Color_Borde_Vending")
            Me.columnColor_Borde_Vending_Packs = MyBase.Columns("Color_Borde_Vending_Packs")
        End Sub

        ''' <summary>
        ''' Creates the 18 columns in the order the value-array Add overload relies on, then makes
        ''' Cod_Departamento the primary key.
        ''' </summary>
        Private Sub InitClass()
            ' No expression is given, so values are stored rather than computed.
            ' MappingType.Element writes each column as a child element when the set is saved as
            ' XML.
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            ' Cod_Departamento is Decimal, matching the child column in the associated-department
            ' table. A DataRelation needs parent and child key columns of the same type.
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            ' Boolean column. Its typed getter throws on DBNull rather than reading it as False.
            Me.columnCon_SubDepartamentos = New Global.System.Data.DataColumn("Con_SubDepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_SubDepartamentos)
            Me.columnDesc_Grafico_Lin1_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin1_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1_Vending)
            Me.columnDesc_Grafico_Lin2_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin2_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2_Vending)
            Me.columnDesc_Grafico_Lin3_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin3_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3_Vending)
            Me.columnRuta_Grafico_Vending = New Global.System.Data.DataColumn("Ruta_Grafico_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Vending)
            ' The color columns are Integer, while Tamanyo_PLUS_Vending below is Decimal.
            Me.columnColor_Fondo_Vending = New Global.System.Data.DataColumn("Color_Fondo_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Vending)
            Me.columnColor_Letra1_Vending = New Global.System.Data.DataColumn("Color_Letra1_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra1_Vending)
            Me.columnTamanyo_PLUS_Vending = New Global.System.Data.DataColumn("Tamanyo_PLUS_Vending", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_PLUS_Vending)
            Me.columnColor_Fondo_Vending_Packs = New Global.System.Data.DataColumn("Color_Fondo_Vending_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Vending_Packs)
            Me.columnColor_Letra1_Vending_Packs = New Global.System.Data.DataColumn("Color_Letra1_Vending_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra1_Vending_Packs)
            Me.columnColor_Borde_Vending = New Global.System.Data.DataColumn("Color_Borde_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Vending)
            Me.columnColor_Borde_Vending_Packs = New Global.System.Data.DataColumn("Color_Borde_Vending_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Vending_Packs)
            ' The True argument makes this unique constraint the table's primary key, so Rows.Find
            ' with a department code returns that row or Nothing. Perfil is not in the key, so
            ' this table cannot hold the same department code under two Perfil values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Departamento}, true))
            ' Explicitly non-nullable: a row left with DBNull here is rejected when it is added or
            ' when its edit ends.
            Me.columnCod_Departamento.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with every column DBNull. It joins the table only through
        ''' one of the Add methods.
        ''' </summary>
        Public Function NewVistaVendingDepartamentosPerfilRow() As VistaVendingDepartamentosPerfilRow
            Return CType(Me.NewRow,VistaVendingDepartamentosPerfilRow)
        End Function

        ''' <summary>
        ''' Called by NewRow so that every row this table creates is the typed row class. The typed
        ''' casts in the accessors and events rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaVendingDepartamentosPerfilRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaVendingDepartamentosPerfilRow)
        End Function

        ''' <summary>
        ''' Base RowChanged handlers run first, then the typed event with the same action. The cast
        ''' of e.Row holds because NewRowFromBuilder creates only this row class.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaVendingDepartamentosPerfilRowChanged(Me, New VistaVendingDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for RowChanging: base handlers first, then typed ones, before the change is
        ''' applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaVendingDepartamentosPerfilRowChanging(Me, New VistaVendingDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowDeleted fires after the row state becomes Deleted, so reading the row's current
        ''' values in a handler throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaVendingDepartamentosPerfilRowDeleted(Me, New VistaVendingDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowDeleting fires while the row still holds its current values, with base handlers ahead
        ''' of the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaVendingDepartamentosPerfilRowDeleting(Me, New VistaVendingDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely. Row.Delete instead leaves a Deleted
        ''' row for an adapter to send to the database.
        ''' </summary>
        Public Sub RemoveVistaVendingDepartamentosPerfilRow(ByVal row As VistaVendingDepartamentosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaVendingDepartamentosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once at construction. Every accessor reads its column objects through
        ''' it, so the row's Table must be this typed class.
        ''' </summary>
        Private tableVistaVendingDepartamentosPerfil As VistaVendingDepartamentosPerfilDataTable

        ''' <summary>
        ''' Reached from the table's NewRowFromBuilder with the builder the base supplies. The cast
        ''' fails if the builder's table is of another class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaVendingDepartamentosPerfil = CType(Me.Table,VistaVendingDepartamentosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Reading DBNull makes the Decimal cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the cause attached. When a value may be missing, test
        ''' row.IsNull(table.PerfilColumn) before reading.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the Decimal as given. On a row already in the table, the
                ' change raises the typed Changing and Changed events.
                Me(Me.tableVistaVendingDepartamentosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal position value. Nothing in the table orders rows by it; callers sort if they
        ''' need that order.
        ''' </summary>
        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.PosicionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Primary key of its table: assigning a code already used by another row throws
        ''' ConstraintException. Because the relation carries no constraints, changing it leaves
        ''' child rows in the associated table on the old code, and GetChildRows stops returning
        ''' them for this row.
        ''' </summary>
        Public Property Cod_Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Cod_DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Cod_DepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String reads follow the same rule: an empty string reads back normally, but DBNull
        ''' throws StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned as the stored Decimal, with no rounding or range check.
        ''' </summary>
        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Nivel_ImpresionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal value read the same way. Nothing in this class interprets its number.
        ''' </summary>
        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read. A DBNull value throws instead of reading as False.
        ''' </summary>
        Public Property Con_SubDepartamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Con_SubDepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_SubDepartamentos' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Con_SubDepartamentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of three text lines. Each Desc_Grafico_Lin getter throws on DBNull in the same
        ''' way.
        ''' </summary>
        Public Property Desc_Grafico_Lin1_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Desc_Grafico_Lin1_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Desc_Grafico_Lin1_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Desc_Grafico_Lin2_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Desc_Grafico_Lin2_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Desc_Grafico_Lin3_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Desc_Grafico_Lin3_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Path text returned as stored. Nothing here checks that it leads anywhere.
        ''' </summary>
        Public Property Ruta_Grafico_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Ruta_Grafico_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Ruta_Grafico_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer color value returned without interpretation. A DBNull value throws like the
        ''' other getters.
        ''' </summary>
        Public Property Color_Fondo_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Color_Fondo_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Color_Fondo_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Letra1_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Color_Letra1_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra1_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Color_Letra1_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal, unlike the Integer color columns around it. An Integer assigned here widens to
        ''' Decimal.
        ''' </summary>
        Public Property Tamanyo_PLUS_Vending() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Tamanyo_PLUS_VendingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_PLUS_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Tamanyo_PLUS_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Packs variants parallel the plain color columns and are read and written the same
        ''' way.
        ''' </summary>
        Public Property Color_Fondo_Vending_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Color_Fondo_Vending_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Vending_Packs' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Color_Fondo_Vending_PacksColumn) = value
            End Set
        End Property

        Public Property Color_Letra1_Vending_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Color_Letra1_Vending_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra1_Vending_Packs' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Color_Letra1_Vending_PacksColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Border color read for the plain layout. Its Packs twin follows below.
        ''' </summary>
        Public Property Color_Borde_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Color_Borde_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Vending' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Color_Borde_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Borde_Vending_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosPerfil.Color_Borde_Vending_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Vending_Packs' in table 'VistaVendingDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosPerfil.Color_Borde_Vending_PacksColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the typed department events. The row and action are fixed at construction
    ''' and exposed read-only.
    ''' </summary>
    Public Class VistaVendingDepartamentosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaVendingDepartamentosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row may be one being deleted. Action is the base event's DataRowAction, such as Add,
        ''' Change or Delete.
        ''' </summary>
        Public Sub New(ByVal row As VistaVendingDepartamentosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaVendingDepartamentosPerfilRow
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
    ''' Delegate for the four typed events of the associated-department table.
    ''' </summary>
    Public Delegate Sub VistaVendingDepartamentosAsociadosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaVendingDepartamentosAsociadosPerfilRowChangeEvent)
    Partial Public Class VistaVendingDepartamentosAsociadosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaVendingDepartamentosAsociadosPerfilRow)

        ''' <summary>
        ''' Three Decimal columns, all nullable and with no key, so the table holds any number of
        ''' rows, including exact duplicates.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        Private columnCod_Departamento As Global.System.Data.DataColumn

        Private columnSubDepartamento As Global.System.Data.DataColumn

        ''' <summary>
        ''' Unlike the department and article tables, InitClass here adds no constraint, so there is
        ''' no primary key and Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaVendingDepartamentosAsociadosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same copy constructor as the department table: table-level settings only, and the source
        ''' must belong to a DataSet.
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Child key column of the department relation, compared against the parent's
        ''' Cod_Departamento.
        ''' </summary>
        Public ReadOnly Property Cod_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento
            End Get
        End Property

        Public ReadOnly Property SubDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Row count from Rows, including rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in insertion order. An out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaVendingDepartamentosAsociadosPerfilRow
            Get
                Return CType(Me.Rows(index),VistaVendingDepartamentosAsociadosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base ones by the On overrides below.
        ''' </summary>
        Public Event VistaVendingDepartamentosAsociadosPerfilRowChanging As VistaVendingDepartamentosAsociadosPerfilRowChangeEventHandler

        Public Event VistaVendingDepartamentosAsociadosPerfilRowChanged As VistaVendingDepartamentosAsociadosPerfilRowChangeEventHandler

        Public Event VistaVendingDepartamentosAsociadosPerfilRowDeleting As VistaVendingDepartamentosAsociadosPerfilRowChangeEventHandler

        Public Event VistaVendingDepartamentosAsociadosPerfilRowDeleted As VistaVendingDepartamentosAsociadosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by this table. With no key and a constraint-free relation, any values
        ''' are accepted.
        ''' </summary>
        Public Overloads Sub AddVistaVendingDepartamentosAsociadosPerfilRow(ByVal row As VistaVendingDepartamentosAsociadosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional overload. For example, (1, 10, 12) gives Perfil 1, Cod_Departamento 10 and
        ''' SubDepartamento 12. That row then appears among the child rows of department 10 through
        ''' the relation.
        ''' </summary>
        Public Overloads Function AddVistaVendingDepartamentosAsociadosPerfilRow(ByVal Perfil As Decimal, ByVal Cod_Departamento As Decimal, ByVal SubDepartamento As Decimal) As VistaVendingDepartamentosAsociadosPerfilRow
            Dim rowVistaVendingDepartamentosAsociadosPerfilRow As VistaVendingDepartamentosAsociadosPerfilRow = CType(Me.NewRow,VistaVendingDepartamentosAsociadosPerfilRow)
            ' Order must match InitClass: Perfil, Cod_Departamento, SubDepartamento.
            Dim columnValuesArray() As Object = New Object() {Perfil, Cod_Departamento, SubDepartamento}
            rowVistaVendingDepartamentosAsociadosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaVendingDepartamentosAsociadosPerfilRow)
            Return rowVistaVendingDepartamentosAsociadosPerfilRow
        End Function

        ''' <summary>
        ''' Base clone of the schema, then InitVars to bind the clone's column fields to its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaVendingDepartamentosAsociadosPerfilDataTable = CType(MyBase.Clone,VistaVendingDepartamentosAsociadosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory used by the base class to create instances of this typed table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaVendingDepartamentosAsociadosPerfilDataTable()
        End Function

        ''' <summary>
        ''' Re-binds the three column fields by name after a clone or a set-level re-sync.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnSubDepartamento = MyBase.Columns("SubDepartamento")
        End Sub

        ''' <summary>
        ''' Three Decimal columns in Perfil, Cod_Departamento, SubDepartamento order.
        ''' Cod_Departamento is the child column of the relation, so its type must stay Decimal to
        ''' match the parent.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnSubDepartamento = New Global.System.Data.DataColumn("SubDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDepartamento)
        End Sub

        ''' <summary>
        ''' Detached typed row with all three values DBNull until assigned.
        ''' </summary>
        Public Function NewVistaVendingDepartamentosAsociadosPerfilRow() As VistaVendingDepartamentosAsociadosPerfilRow
            Return CType(Me.NewRow,VistaVendingDepartamentosAsociadosPerfilRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce the typed row class that the event casts expect.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaVendingDepartamentosAsociadosPerfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaVendingDepartamentosAsociadosPerfilRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed Changed event carrying the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaVendingDepartamentosAsociadosPerfilRowChanged(Me, New VistaVendingDepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed Changing event, raised after the base handlers and before the change is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaVendingDepartamentosAsociadosPerfilRowChanging(Me, New VistaVendingDepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fired after deletion, when the row's current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaVendingDepartamentosAsociadosPerfilRowDeleted(Me, New VistaVendingDepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fired before deletion, while the row still holds its values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaVendingDepartamentosAsociadosPerfilRowDeleting(Me, New VistaVendingDepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,VistaVendingDepartamentosAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveVistaVendingDepartamentosAsociadosPerfilRow(ByVal row As VistaVendingDepartamentosAsociadosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaVendingDepartamentosAsociadosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cast at construction, through which every accessor finds its column.
        ''' </summary>
        Private tableVistaVendingDepartamentosAsociadosPerfil As VistaVendingDepartamentosAsociadosPerfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaVendingDepartamentosAsociadosPerfil = CType(Me.Table,VistaVendingDepartamentosAsociadosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Perfil read. DBNull throws StrongTypingException, since this table lets every column
        ''' hold DBNull.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosAsociadosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaVendingDepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosAsociadosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Child key of the relation. Changing it moves the row under another parent for
        ''' GetChildRows and GetParentRow, with no check that the parent exists. GetParentRow
        ''' returns Nothing for an unmatched code.
        ''' </summary>
        Public Property Cod_Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosAsociadosPerfil.Cod_DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento' in table 'VistaVendingDepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosAsociadosPerfil.Cod_DepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal sub-department code. Nothing in this set links it to any other table.
        ''' </summary>
        Public Property SubDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingDepartamentosAsociadosPerfil.SubDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDepartamento' in table 'VistaVendingDepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingDepartamentosAsociadosPerfil.SubDepartamentoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the associated-department events, holding the typed row and its action.
    ''' </summary>
    Public Class VistaVendingDepartamentosAsociadosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaVendingDepartamentosAsociadosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaVendingDepartamentosAsociadosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaVendingDepartamentosAsociadosPerfilRow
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
    ''' Delegate for the four typed events of the article table.
    ''' </summary>
    Public Delegate Sub VistaVendingArticulosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaVendingArticulosPerfilRowChangeEvent)
    Partial Public Class VistaVendingArticulosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaVendingArticulosPerfilRow)

        ''' <summary>
        ''' Nineteen column fields, in the same order InitClass creates the columns and the
        ''' value-array Add overload fills them.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        Private columnPosicion_Pantalla As Global.System.Data.DataColumn

        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnEntrada As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3_Vending As Global.System.Data.DataColumn

        Private columnRuta_Grafico_Vending As Global.System.Data.DataColumn

        Private columnColor_Fondo_Vending As Global.System.Data.DataColumn

        Private columnColor_Letra1_Vending As Global.System.Data.DataColumn

        Private columnColor_Precio_Vending As Global.System.Data.DataColumn

        Private columnColor_Borde_Vending As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the fixed table name, the columns and the Cod_Articulo primary key inside
        ''' BeginInit/EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaVendingArticulosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy constructor for table-level settings only. The source must belong to a DataSet
        ''' because its set's values are read.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is taken only where the source differs from its own set.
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property Posicion_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion_Pantalla
            End Get
        End Property

        ''' <summary>
        ''' Primary key column of this table.
        ''' </summary>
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

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3_Vending
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Letra1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra1_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Precio_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Precio_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Borde_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Vending
            End Get
        End Property

        ''' <summary>
        ''' Row count from Rows, including rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in insertion order, not by Posicion_Pantalla.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaVendingArticulosPerfilRow
            Get
                Return CType(Me.Rows(index),VistaVendingArticulosPerfilRow)
            End Get
        End Property

        Public Event VistaVendingArticulosPerfilRowChanging As VistaVendingArticulosPerfilRowChangeEventHandler

        Public Event VistaVendingArticulosPerfilRowChanged As VistaVendingArticulosPerfilRowChangeEventHandler

        Public Event VistaVendingArticulosPerfilRowDeleting As VistaVendingArticulosPerfilRowChangeEventHandler

        Public Event VistaVendingArticulosPerfilRowDeleted As VistaVendingArticulosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add throws if Cod_Articulo is DBNull or already present, and refuses a row from
        ''' another table.
        ''' </summary>
        Public Overloads Sub AddVistaVendingArticulosPerfilRow(ByVal row As VistaVendingArticulosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional overload. For example, (1, 3, 1001, ...) fills Perfil 1, Posicion_Pantalla 3
        ''' and Cod_Articulo 1001. A second call with 1001 throws ConstraintException at Rows.Add
        ''' and leaves that new row detached.
        ''' </summary>
        Public Overloads Function AddVistaVendingArticulosPerfilRow(ByVal Perfil As Decimal, ByVal Posicion_Pantalla As Decimal, ByVal Cod_Articulo As Decimal, ByVal Descripcion As String, ByVal Cod_Depto_Venta As Decimal, ByVal Entrada As Boolean, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Color_Precio_Vending As Integer, ByVal Color_Borde_Vending As Integer) As VistaVendingArticulosPerfilRow
            Dim rowVistaVendingArticulosPerfilRow As VistaVendingArticulosPerfilRow = CType(Me.NewRow,VistaVendingArticulosPerfilRow)
            ' Order matches InitClass, ending with Color_Borde_Vending. Nothing for a String
            ' argument becomes DBNull, which the row's IsDesc_Grafico and IsRuta_Grafico helpers
            ' then report.
            Dim columnValuesArray() As Object = New Object() {Perfil, Posicion_Pantalla, Cod_Articulo, Descripcion, Cod_Depto_Venta, Entrada, PVP1, PVP2, PVP3, PVP4, PVP5, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Color_Precio_Vending, Color_Borde_Vending}
            ' Values only. The key check waits for Rows.Add.
            rowVistaVendingArticulosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaVendingArticulosPerfilRow)
            Return rowVistaVendingArticulosPerfilRow
        End Function

        ''' <summary>
        ''' Base clone of the schema, then InitVars binds the clone's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaVendingArticulosPerfilDataTable = CType(MyBase.Clone,VistaVendingArticulosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory used by the base class to create instances of this typed table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaVendingArticulosPerfilDataTable()
        End Function

        ''' <summary>
        ''' Re-binds all 19 column fields by exact name. A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnPosicion_Pantalla = MyBase.Columns("Posicion_Pantalla")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnEntrada = MyBase.Columns("Entrada")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnDesc_Grafico_Lin1_Vending = MyBase.Columns("Desc_Grafico_Lin1_Vending")
            Me.columnDesc_Grafico_Lin2_Vending = MyBase.Columns("Desc_Grafico_Lin2_Vending")
            Me.columnDesc_Grafico_Lin3_Vending = MyBase.Columns("Desc_Grafico_Lin3_Vending")
            Me.columnRuta_Grafico_Vending = MyBase.Columns("Ruta_Grafico_Vending")
            Me.columnColor_Fondo_Vending = MyBase.Columns("Color_Fondo_Vending")
            Me.columnColor_Letra1_Vending = MyBase.Columns("Color_Letra1_Vending")
            Me.columnColor_Precio_Vending = MyBase.Columns("Color_Precio_Vending")
            Me.columnColor_Borde_Vending = MyBase.Columns("Color_Borde_Vending")
        End Sub

        ''' <summary>
        ''' Creates the 19 columns in Add order, then makes Cod_Articulo the primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnPosicion_Pantalla = New Global.System.Data.DataColumn("Posicion_Pantalla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion_Pantalla)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' Decimal code with no relation to the department tables in this set, so nothing
            ' checks it against them.
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            ' Boolean column. Its getter throws on DBNull instead of reading False.
            Me.columnEntrada = New Global.System.Data.DataColumn("Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada)
            ' PVP1 to PVP5 are separate Decimal columns created in sequence.
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            ' Graphic text columns. Unlike the department table, the row class gives them IsNull
            ' and SetNull helpers.
            Me.columnDesc_Grafico_Lin1_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin1_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1_Vending)
            Me.columnDesc_Grafico_Lin2_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin2_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2_Vending)
            Me.columnDesc_Grafico_Lin3_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin3_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3_Vending)
            Me.columnRuta_Grafico_Vending = New Global.System.Data.DataColumn("Ruta_Grafico_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Vending)
            Me.columnColor_Fondo_Vending = New Global.System.Data.DataColumn("Color_Fondo_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Vending)
            Me.columnColor_Letra1_Vending = New Global.System.Data.DataColumn("Color_Letra1_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra1_Vending)
            ' Extra Integer color column that the department table does not have.
            Me.columnColor_Precio_Vending = New Global.System.Data.DataColumn("Color_Precio_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Precio_Vending)
            Me.columnColor_Borde_Vending = New Global.System.Data.DataColumn("Color_Borde_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Vending)
            ' True makes Cod_Articulo the primary key, so each article code appears once per table
            ' whatever its Perfil. Rows.Find with a code returns that row or Nothing.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Articulo}, true))
            ' Non-nullable key: a row with DBNull here is rejected on add or when its edit ends.
            Me.columnCod_Articulo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Detached typed row with every column DBNull.
        ''' </summary>
        Public Function NewVistaVendingArticulosPerfilRow() As VistaVendingArticulosPerfilRow
            Return CType(Me.NewRow,VistaVendingArticulosPerfilRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce the typed article row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaVendingArticulosPerfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaVendingArticulosPerfilRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaVendingArticulosPerfilRowChanged(Me, New VistaVendingArticulosPerfilRowChangeEvent(CType(e.Row,VistaVendingArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed Changing event, raised after the base handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaVendingArticulosPerfilRowChanging(Me, New VistaVendingArticulosPerfilRowChangeEvent(CType(e.Row,VistaVendingArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion, when current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaVendingArticulosPerfilRowDeleted(Me, New VistaVendingArticulosPerfilRowChangeEvent(CType(e.Row,VistaVendingArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaVendingArticulosPerfilRowDeleting(Me, New VistaVendingArticulosPerfilRowChangeEvent(CType(e.Row,VistaVendingArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than leaving a Deleted row for an adapter.
        ''' </summary>
        Public Sub RemoveVistaVendingArticulosPerfilRow(ByVal row As VistaVendingArticulosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaVendingArticulosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once at construction and used by every accessor.
        ''' </summary>
        Private tableVistaVendingArticulosPerfil As VistaVendingArticulosPerfilDataTable

        ''' <summary>
        ''' Reached through the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaVendingArticulosPerfil = CType(Me.Table,VistaVendingArticulosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Perfil read. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.PerfilColumn) = value
            End Set
        End Property

        Public Property Posicion_Pantalla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Posicion_PantallaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion_Pantalla' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Posicion_PantallaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Primary key: assigning a code held by another row throws ConstraintException.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read with no lookup in other tables.
        ''' </summary>
        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read. DBNull throws rather than reading False.
        ''' </summary>
        Public Property Entrada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.EntradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.EntradaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The five price properties read the same way. A DBNull price throws rather than returning
        ''' zero.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The graphic text, path and color columns have IsNull/SetNull pairs below. Check
        ''' IsDesc_Grafico_Lin1_VendingNull before this getter when the value may be absent.
        ''' </summary>
        Public Property Desc_Grafico_Lin1_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin1_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin1_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin2_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin2_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin3_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin3_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Path text as stored. Use IsRuta_Grafico_VendingNull to test for DBNull first.
        ''' </summary>
        Public Property Ruta_Grafico_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Ruta_Grafico_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Ruta_Grafico_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer color read. Test IsColor_Fondo_VendingNull first, since DBNull throws here.
        ''' </summary>
        Public Property Color_Fondo_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Color_Fondo_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Color_Fondo_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Letra1_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Color_Letra1_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra1_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Color_Letra1_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Color_Precio_Vending exists only in the article table among these views.
        ''' </summary>
        Public Property Color_Precio_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Color_Precio_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Precio_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Color_Precio_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Borde_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingArticulosPerfil.Color_Borde_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Vending' in table 'VistaVendingArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingArticulosPerfil.Color_Borde_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the column holds DBNull, the case in which reading the property would throw
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsDesc_Grafico_Lin1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin1_VendingColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, the state IsDesc_Grafico_Lin1_VendingNull reports and the getter refuses.
        ''' </summary>
        Public Sub SetDesc_Grafico_Lin1_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin1_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test for the second text line.
        ''' </summary>
        Public Function IsDesc_Grafico_Lin2_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin2_VendingColumn)
        End Function

        ''' <summary>
        ''' Same DBNull store for the second text line.
        ''' </summary>
        Public Sub SetDesc_Grafico_Lin2_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin2_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test for the third text line.
        ''' </summary>
        Public Function IsDesc_Grafico_Lin3_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin3_VendingColumn)
        End Function

        ''' <summary>
        ''' Same DBNull store for the third text line.
        ''' </summary>
        Public Sub SetDesc_Grafico_Lin3_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Desc_Grafico_Lin3_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the path column.
        ''' </summary>
        Public Function IsRuta_Grafico_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Ruta_Grafico_VendingColumn)
        End Function

        ''' <summary>
        ''' Puts DBNull in the path column.
        ''' </summary>
        Public Sub SetRuta_Grafico_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Ruta_Grafico_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Integer color helpers. After SetColor_Fondo_VendingNull, IsColor_Fondo_VendingNull
        ''' returns True and the Color_Fondo_Vending getter throws until a number is assigned.
        ''' </summary>
        Public Function IsColor_Fondo_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Color_Fondo_VendingColumn)
        End Function

        Public Sub SetColor_Fondo_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Color_Fondo_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first text color.
        ''' </summary>
        Public Function IsColor_Letra1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Color_Letra1_VendingColumn)
        End Function

        Public Sub SetColor_Letra1_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Color_Letra1_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the price color.
        ''' </summary>
        Public Function IsColor_Precio_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Color_Precio_VendingColumn)
        End Function

        Public Sub SetColor_Precio_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Color_Precio_VendingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the border color.
        ''' </summary>
        Public Function IsColor_Borde_VendingNull() As Boolean
            Return Me.IsNull(Me.tableVistaVendingArticulosPerfil.Color_Borde_VendingColumn)
        End Function

        ''' <summary>
        ''' Puts DBNull in the border color.
        ''' </summary>
        Public Sub SetColor_Borde_VendingNull()
            Me(Me.tableVistaVendingArticulosPerfil.Color_Borde_VendingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument for the typed article events, holding the row and action read-only.
    ''' </summary>
    Public Class VistaVendingArticulosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaVendingArticulosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row may be mid-deletion. The action comes from the base event.
        ''' </summary>
        Public Sub New(ByVal row As VistaVendingArticulosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaVendingArticulosPerfilRow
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
    ''' Signature for the typed row events of the VistaVendingProporciones table, carrying a
    ''' VistaVendingProporcionesRowChangeEvent.
    ''' </summary>
    Public Delegate Sub VistaVendingProporcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaVendingProporcionesRowChangeEvent)

    ''' <summary>
    ''' Signature for the typed events the ProporcionesVending table raises from its On overrides.
    ''' </summary>
    Public Delegate Sub ProporcionesVendingRowChangeEventHandler(ByVal sender As Object, ByVal e As ProporcionesVendingRowChangeEvent)

    Partial Public Class VistaVendingProporcionesDataTable

        ''' <summary>
        ''' Sets the fixed table name, then builds the schema inside BeginInit/EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaVendingProporciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy constructor for table-level settings only. The source must belong to a DataSet.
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
        ''' Column accessors return the cached fields. They stay Nothing until the columns are
        ''' bound.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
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

        ''' <summary>
        ''' PVP1 to PVP5 are the base prices, read by the row's PVP properties.
        ''' </summary>
        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Proporcion accessors for numbers 2 through 9, each a separate column.
        ''' </summary>
        Public ReadOnly Property Descripcion_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' One column per PVP number and proportion number. For example, PVP1_Proporcion_2 pairs
        ''' PVP1 with proportion 2. Each accessor is bound to its own field by name, so their
        ''' listing order affects nothing.
        ''' </summary>
        Public ReadOnly Property PVP1_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_8
            End Get
        End Property

        ''' <summary>
        ''' Same grid for PVP2, proportions 2 through 9.
        ''' </summary>
        Public ReadOnly Property PVP2_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' Same grid for PVP3. Each accessor returns its own field whatever its place in the
        ''' listing.
        ''' </summary>
        Public ReadOnly Property PVP3_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' Same grid for PVP4, proportions 2 through 9.
        ''' </summary>
        Public ReadOnly Property PVP4_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' PVP5 proportion columns, read like the others.
        ''' </summary>
        Public ReadOnly Property PVP5_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_6
            End Get
        End Property
    End Class

    Partial Public Class VistaVendingProporcionesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once. Every accessor of this row goes through it.
        ''' </summary>
        Private tableVistaVendingProporciones As VistaVendingProporcionesDataTable

        ''' <summary>
        ''' Reached through the table's row factory. The cast requires the typed table class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaVendingProporciones = CType(Me.Table,VistaVendingProporcionesDataTable)
        End Sub

        ''' <summary>
        ''' Perfil read. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal article code.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Base prices PVP1 to PVP5, each throwing on DBNull.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description for proportion 2. Each Descripcion_Proporcion getter throws on DBNull.
        ''' </summary>
        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Price grid reads: PVPn_Proporcion_m returns the stored Decimal for that pair. For
        ''' example, PVP3_Proporcion_5 reads the PVP3 value for proportion 5. DBNull throws.
        ''' </summary>
        Public Property PVP1_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 row of the grid, same rules.
        ''' </summary>
        Public Property PVP2_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 row of the grid. Each property names its column explicitly, so order here does not
        ''' matter.
        ''' </summary>
        Public Property PVP3_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 row of the grid, same rules.
        ''' </summary>
        Public Property PVP4_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 row of the grid, up to proportion 9.
        ''' </summary>
        Public Property PVP5_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description for proportion 1, held apart from the 2 through 9 descriptions above.
        ''' </summary>
        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Activar_Proporcion flags for numbers 2 through 9. A DBNull flag throws rather than
        ''' reading False.
        ''' </summary>
        Public Property Activar_Proporcion_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_9Column) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the VistaVendingProporciones typed events, holding the row and action
    ''' read-only.
    ''' </summary>
    Public Class VistaVendingProporcionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaVendingProporcionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaVendingProporcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaVendingProporcionesRow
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

    Partial Public Class ProporcionesVendingDataTable

        ''' <summary>
        ''' Column accessors for ProporcionesVending return the cached fields bound in InitClass or
        ''' InitVars.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Row count from Rows, including rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in insertion order. An out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProporcionesVendingRow
            Get
                Return CType(Me.Rows(index),ProporcionesVendingRow)
            End Get
        End Property

        ''' <summary>
        ''' No key applies, so any row created by this table is accepted.
        ''' </summary>
        Public Overloads Sub AddProporcionesVendingRow(ByVal row As ProporcionesVendingRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional overload. For example, (1001, 2, text, 1.50, 1.60, 1.70, 1.80, 1.90) gives
        ''' Cod_Articulo 1001, Num_Proporcion 2 and the five prices in order. With no key, calling
        ''' it twice adds two rows.
        ''' </summary>
        Public Overloads Function AddProporcionesVendingRow(ByVal Cod_Articulo As Decimal, ByVal Num_Proporcion As Decimal, ByVal Descripcion As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal) As ProporcionesVendingRow
            Dim rowProporcionesVendingRow As ProporcionesVendingRow = CType(Me.NewRow,ProporcionesVendingRow)
            ' Order must match InitClass: Cod_Articulo, Num_Proporcion, Descripcion, then PVP1 to
            ' PVP5.
            Dim columnValuesArray() As Object = New Object() {Cod_Articulo, Num_Proporcion, Descripcion, PVP1, PVP2, PVP3, PVP4, PVP5}
            rowProporcionesVendingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProporcionesVendingRow)
            Return rowProporcionesVendingRow
        End Function

        ''' <summary>
        ''' Base clone of the schema, then InitVars binds the clone's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProporcionesVendingDataTable = CType(MyBase.Clone,ProporcionesVendingDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory used by the base class to create instances of this typed table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProporcionesVendingDataTable()
        End Function

        ''' <summary>
        ''' Re-binds the eight column fields by exact name after a clone or a set-level re-sync.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnNum_Proporcion = MyBase.Columns("Num_Proporcion")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
        End Sub

        ''' <summary>
        ''' Creates eight columns and adds no constraint, so the table has no primary key and
        ''' accepts duplicates and DBNull in every column.
        ''' </summary>
        Private Sub InitClass()
            ' Cod_Articulo is not restricted from DBNull here, and the row class offers
            ' IsCod_ArticuloNull to test for it.
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            ' Decimal proportion number. Nothing limits it to a range.
            Me.columnNum_Proporcion = New Global.System.Data.DataColumn("Num_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proporcion)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
        End Sub

        ''' <summary>
        ''' Detached typed row with every column DBNull.
        ''' </summary>
        Public Function NewProporcionesVendingRow() As ProporcionesVendingRow
            Return CType(Me.NewRow,ProporcionesVendingRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce the typed row that the event casts rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProporcionesVendingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProporcionesVendingRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed ProporcionesVendingRowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProporcionesVendingRowChanged(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed Changing event, raised after the base handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProporcionesVendingRowChanging(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion, when the row's current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProporcionesVendingRowDeleted(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProporcionesVendingRowDeleting(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveProporcionesVendingRow(ByVal row As ProporcionesVendingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ProporcionesVendingRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once at construction and used by every accessor.
        ''' </summary>
        Private tableProporcionesVending As ProporcionesVendingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProporcionesVending = CType(Me.Table,ProporcionesVendingDataTable)
        End Sub

        ''' <summary>
        ''' Cod_Articulo may be DBNull in this table. Check IsCod_ArticuloNull before reading, since
        ''' the getter throws StrongTypingException.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Proporcion read. It has no null-check helper, so test row.IsNull with the column
        ''' when it may be absent.
        ''' </summary>
        Public Property Num_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.Num_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Proporcion' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.Num_ProporcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text read. Test IsDescripcionNull first, since DBNull throws.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Price reads PVP1 to PVP5, each throwing on DBNull.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Cod_Articulo holds DBNull, which this table allows.
        ''' </summary>
        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableProporcionesVending.Cod_ArticuloColumn)
        End Function

        ''' <summary>
        ''' True when Descripcion holds DBNull. The Descripcion getter would throw in that case.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableProporcionesVending.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for the ProporcionesVending typed events, holding the row and action
    ''' read-only.
    ''' </summary>
    Public Class ProporcionesVendingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProporcionesVendingRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the typed row and the base event's action for handlers to read.
        ''' </summary>
        Public Sub New(ByVal row As ProporcionesVendingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ProporcionesVendingRow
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
