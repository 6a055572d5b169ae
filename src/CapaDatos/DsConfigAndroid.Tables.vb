Option Strict Off
Option Explicit On

' Typed DataSet DsConfigAndroid: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigAndroid

    Private tableConfig_Handys_GrupoDeTrabajo As Config_Handys_GrupoDeTrabajoDataTable

    Private tableConfig_Android_FormasPago As Config_Android_FormasPagoDataTable

    Private tableConfig_Android As Config_AndroidDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema, so
    ''' serialized output carries the schema unless a caller sets another mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty set that holds its three typed tables. InitClass must run before the
    ''' handlers are attached so that the cached fields exist by the time any collection change is
    ''' observed.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the setup so the base DataSet treats creating the tables
        ' and setting the name, namespace and mode as initialization rather than as ordinary
        ' edits.
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. It is attached after InitClass has added the
        ' tables, so those first three adds never reach it. SchemaChanged acts only on removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from the property browser. Content serialization tells the designer to serialize the
    ''' table's contents rather than assign the property, which has no setter.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Handys_GrupoDeTrabajo() As Config_Handys_GrupoDeTrabajoDataTable
        Get
            ' Returns the cached field rather than looking the table up, so the value is only as
            ' fresh as the last InitVars. After this table is removed from Tables the handler
            ' re-runs InitVars and this returns Nothing.
            Return Me.tableConfig_Handys_GrupoDeTrabajo
        End Get
    End Property

    ''' <summary>
    ''' Same designer attributes and caching rule as the work-group table property; the value comes
    ''' from the field InitVars binds to the table named "Config_Android_FormasPago".
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Android_FormasPago() As Config_Android_FormasPagoDataTable
        Get
            ' Nothing once the payment-form table has been removed from the set, because
            ' SchemaChanged rebinds this field by name and finds no match.
            Return Me.tableConfig_Android_FormasPago
        End Get
    End Property

    ''' <summary>
    ''' Exposes the third table, which InitClass adds last and which therefore sits at index 2 of
    ''' Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Android() As Config_AndroidDataTable
        Get
            ' Reads the cached field; like the other two table properties, it does not consult
            ' Tables on each call.
            Return Me.tableConfig_Android
        End Get
    End Property

    ''' <summary>
    ''' Keeping the mode in a field lets Clone copy it to the new instance. Setting it here changes
    ''' only this set's stored mode.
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
    ''' Shadows exposes the base collection unchanged. Removing a table through it still fires
    ''' CollectionChanged, so SchemaChanged rebinds the typed fields.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same pass-through for relations. Removing a relation also triggers InitVars through
    ''' SchemaChanged, even though InitClass creates no relations.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Base DataSet hook for the derived class to build its own schema. It repeats the
    ''' constructor's InitClass inside BeginInit and EndInit but, unlike the constructor, attaches
    ''' no SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Produces a schema-only copy with its typed fields rebound. The base copies tables and
    ''' columns; the rest of this method makes the typed layer match.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base creates the copy as an instance of the runtime type, so the cast to
        ' DsConfigAndroid holds for this class.
        Dim cln As DsConfigAndroid = CType(MyBase.Clone,DsConfigAndroid)
        ' InitVars looks every table and column up by name in the copy's own collections, so the
        ' copy's typed properties return the tables it actually holds. It does not return objects
        ' made before copying.
        cln.InitVars
        ' The mode lives in this class's field and is not part of the copied schema. The copy's
        ' constructor runs InitClass, which sets IncludeSchema. Without this line, cloning a set
        ' in ExcludeSchema mode would give a copy in IncludeSchema mode.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Full rebind: table fields and each table's column fields. Clone and SchemaChanged both use
    ''' this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads each table field by name from Tables. With initTable True, it also asks every table
    ''' it finds to rebind its column fields; with False, only the three table references change.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' An absent name yields Nothing. A table with this name that is not a
        ' Config_Handys_GrupoDeTrabajoDataTable makes the CType throw InvalidCastException.
        Me.tableConfig_Handys_GrupoDeTrabajo = CType(MyBase.Tables("Config_Handys_GrupoDeTrabajo"),Config_Handys_GrupoDeTrabajoDataTable)
        If (initTable = true) Then
            ' Skips column rebinding when the table is absent. For example, right after the table
            ' was removed, the field is Nothing and calling InitVars on it would fail.
            If (Not (Me.tableConfig_Handys_GrupoDeTrabajo) Is Nothing) Then
                Me.tableConfig_Handys_GrupoDeTrabajo.InitVars
            End If
        End If
        ' Same lookup for the payment-form table; its InitVars rebinds Terminal, CodGrupoTrabajo,
        ' Linea and FormaDePago by name.
        Me.tableConfig_Android_FormasPago = CType(MyBase.Tables("Config_Android_FormasPago"),Config_Android_FormasPagoDataTable)
        If (initTable = true) Then
            ' Guards against Nothing exactly as for the first table.
            If (Not (Me.tableConfig_Android_FormasPago) Is Nothing) Then
                Me.tableConfig_Android_FormasPago.InitVars
            End If
        End If
        ' Last lookup; the three fields are processed in the same order InitClass added the
        ' tables, though no step depends on that order.
        Me.tableConfig_Android = CType(MyBase.Tables("Config_Android"),Config_AndroidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Android) Is Nothing) Then
                Me.tableConfig_Android.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gives the set its name and XML namespace, turns on constraint checking and creates the
    ''' tables. The add order fixes their indexes in Tables: 0 for the work-group table, 1 for
    ''' payment forms, 2 for Config_Android.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsConfigAndroid"
        ' An empty prefix writes the set's XML elements without a namespace prefix.
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigAndroid.xsd"
        ' With EnforceConstraints True, constraints are checked on every change instead of being
        ' deferred until it is switched back on.
        Me.EnforceConstraints = true
        ' Goes through the override, so the field ends up IncludeSchema here as well. A clone
        ' relies on Clone to copy the original's mode after this runs.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's parameterless constructor names it and runs its own InitClass, so the table
        ' already has its columns when it is added.
        Me.tableConfig_Handys_GrupoDeTrabajo = New Config_Handys_GrupoDeTrabajoDataTable()
        ' Adding also makes the set the table's owner, so the table inherits the set's case
        ' sensitivity, locale and namespace unless it sets its own.
        MyBase.Tables.Add(Me.tableConfig_Handys_GrupoDeTrabajo)
        Me.tableConfig_Android_FormasPago = New Config_Android_FormasPagoDataTable()
        MyBase.Tables.Add(Me.tableConfig_Android_FormasPago)
        Me.tableConfig_Android = New Config_AndroidDataTable()
        MyBase.Tables.Add(Me.tableConfig_Android)
    End Sub

    ''' <summary>
    ''' Keeps the cached table fields in step with the Tables and Relations collections.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals act here. A removal can leave a field pointing at a table the set no
        ' longer holds. For example, after Tables.Remove(ds.Config_Android), InitVars finds no
        ' "Config_Android" and sets that field to Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Typed handler signature; subscribers receive the row already cast to
    ''' Config_Handys_GrupoDeTrabajoRow together with the DataRowAction.
    ''' </summary>
    Public Delegate Sub Config_Handys_GrupoDeTrabajoRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Handys_GrupoDeTrabajoRowChangeEvent)

    ''' <summary>
    ''' Handler type for the payment-form table's four row events, raised by its OnRow overrides.
    ''' </summary>
    Public Delegate Sub Config_Android_FormasPagoRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Android_FormasPagoRowChangeEvent)

    ''' <summary>
    ''' Handler type for the Config_Android row events raised by that table's OnRowChanging,
    ''' OnRowDeleted and OnRowDeleting overrides.
    ''' </summary>
    Public Delegate Sub Config_AndroidRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_AndroidRowChangeEvent)

    Partial Public Class Config_Handys_GrupoDeTrabajoDataTable

        ''' <summary>
        ''' Sets the table name before InitClass so the columns are created on an already named
        ''' table, all inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Handys_GrupoDeTrabajo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Creates an empty table that takes over another table's settings but none of its columns
        ''' or rows. The source table must belong to a DataSet, because its CaseSensitive, Locale
        ''' and Namespace are compared against table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies only values that differ from the owning set, so an inherited value keeps
            ' following the set. For example, a table with CaseSensitive True in a set with False
            ' gets True copied; equal values are left inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name string. A table in "en-US" inside an "es-ES" set gets
            ' its locale copied; equal names leave it inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the set's namespace, for the same
            ' reason as case sensitivity and locale.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no inherited form here and are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column property returns a cached DataColumn field. The typed row accessors index
        ''' rows through these properties, so the fields must be bound before any row property is
        ''' read.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Second of the work-group key-like decimals; AddConfig_Handys_GrupoDeTrabajoRow takes it
        ''' at array position 1, right after Terminal.
        ''' </summary>
        Public ReadOnly Property CodGrupoTrabajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupoTrabajo
            End Get
        End Property

        ''' <summary>
        ''' Descripcion takes array position 2 and is the first String column of this table.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Grupo_Activo is the first Boolean, at array position 3 of the value list
        ''' AddConfig_Handys_GrupoDeTrabajoRow builds.
        ''' </summary>
        Public ReadOnly Property Grupo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Activo
            End Get
        End Property

        ''' <summary>
        ''' Num_Perfil_DepArt sits at array position 4, a Decimal like Terminal.
        ''' </summary>
        Public ReadOnly Property Num_Perfil_DepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Perfil_DepArt
            End Get
        End Property

        Public ReadOnly Property Tipo_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Documento
            End Get
        End Property

        ''' <summary>
        ''' Impresora takes position 6 and Diseno position 7, a Decimal and a String. The receipt
        ''' pair Impresora_Comprobante and Diseno_Comprobante follows at positions 8 and 9.
        ''' </summary>
        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property

        Public ReadOnly Property DisenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno
            End Get
        End Property

        Public ReadOnly Property Impresora_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Comprobante
            End Get
        End Property

        Public ReadOnly Property Diseno_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Comprobante
            End Get
        End Property

        ''' <summary>
        ''' First of five parallel Salon columns, all exposed the same way. Salon1 through Salon5
        ''' take positions 10 to 14 of the AddConfig_Handys_GrupoDeTrabajoRow value array.
        ''' </summary>
        Public ReadOnly Property Salon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon1
            End Get
        End Property

        Public ReadOnly Property Salon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon2
            End Get
        End Property

        Public ReadOnly Property Salon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon3
            End Get
        End Property

        Public ReadOnly Property Salon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon4
            End Get
        End Property

        Public ReadOnly Property Salon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon5
            End Get
        End Property

        ''' <summary>
        ''' Starts the run of five Boolean flags at positions 15 to 19, ending with Peticion_Cambio.
        ''' </summary>
        Public ReadOnly Property Peticion_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Comensales
            End Get
        End Property

        Public ReadOnly Property Aplicar_Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Hora_Feliz
            End Get
        End Property

        Public ReadOnly Property Edicion_Aut_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdicion_Aut_Menu
            End Get
        End Property

        Public ReadOnly Property Edicion_Aut_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdicion_Aut_FastFood
            End Get
        End Property

        Public ReadOnly Property Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Cambio
            End Get
        End Property

        ''' <summary>
        ''' Tipo_Visualizacion_Comanda and Pago_Directo are Decimals at positions 20 and 21. Their
        ''' row getters convert with CType to Decimal like the other numeric columns.
        ''' </summary>
        Public ReadOnly Property Tipo_Visualizacion_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Visualizacion_Comanda
            End Get
        End Property

        Public ReadOnly Property Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPago_Directo
            End Get
        End Property

        ''' <summary>
        ''' The four trailing Booleans take positions 22 to 25, so the value array has 26 entries in
        ''' all.
        ''' </summary>
        Public ReadOnly Property No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_EntrarComensales
            End Get
        End Property

        Public ReadOnly Property Utilizar_FormasDePago_DelTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilizar_FormasDePago_DelTpv
            End Get
        End Property

        Public ReadOnly Property Permitir_CobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Cobrar
            End Get
        End Property

        ''' <summary>
        ''' Hidden from designers. Rows.Count also counts rows marked Deleted that have not yet been
        ''' accepted, because such rows stay in the collection until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer over Rows. Valid indexes run from 0 to Count minus 1, and the collection
        ''' throws for anything outside that range. The CType expects each row to be a
        ''' Config_Handys_GrupoDeTrabajoRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Handys_GrupoDeTrabajoRow
            Get
                Return CType(Me.Rows(index),Config_Handys_GrupoDeTrabajoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging. Handlers get a
        ''' Config_Handys_GrupoDeTrabajoRowChangeEvent instead of a plain DataRowChangeEventArgs.
        ''' </summary>
        Public Event Config_Handys_GrupoDeTrabajoRowChanging As Config_Handys_GrupoDeTrabajoRowChangeEventHandler

        Public Event Config_Handys_GrupoDeTrabajoRowChanged As Config_Handys_GrupoDeTrabajoRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleting; the row is still readable while this fires.
        ''' </summary>
        Public Event Config_Handys_GrupoDeTrabajoRowDeleting As Config_Handys_GrupoDeTrabajoRowChangeEventHandler

        Public Event Config_Handys_GrupoDeTrabajoRowDeleted As Config_Handys_GrupoDeTrabajoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built earlier. It must come from this table's NewRow and be detached;
        ''' Rows.Add throws ArgumentException for a row that belongs to another table or is already
        ''' in this one.
        ''' </summary>
        Public Overloads Sub AddConfig_Handys_GrupoDeTrabajoRow(ByVal row As Config_Handys_GrupoDeTrabajoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row from 26 values in one call. Every parameter is a
        ''' non-nullable type, so this overload cannot store DBNull in any column.
        ''' </summary>
        Public Overloads Function AddConfig_Handys_GrupoDeTrabajoRow(ByVal Terminal As Decimal, ByVal CodGrupoTrabajo As Decimal, ByVal Descripcion As String, ByVal Grupo_Activo As Boolean, ByVal Num_Perfil_DepArt As Decimal, ByVal Tipo_Documento As Decimal, ByVal Impresora As Decimal, ByVal Diseno As String, ByVal Impresora_Comprobante As Decimal, ByVal Diseno_Comprobante As String, ByVal Salon1 As Decimal, ByVal Salon2 As Decimal, ByVal Salon3 As Decimal, ByVal Salon4 As Decimal, ByVal Salon5 As Decimal, ByVal Peticion_Comensales As Boolean, ByVal Aplicar_Hora_Feliz As Boolean, ByVal Edicion_Aut_Menu As Boolean, ByVal Edicion_Aut_FastFood As Boolean, ByVal Peticion_Cambio As Boolean, ByVal Tipo_Visualizacion_Comanda As Decimal, ByVal Pago_Directo As Decimal, ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Obligatorio_EntrarComensales As Boolean, ByVal Utilizar_FormasDePago_DelTpv As Boolean, ByVal Permitir_Cobrar As Boolean) As Config_Handys_GrupoDeTrabajoRow
            ' NewRow yields a detached row holding the column defaults; the ItemArray assignment
            ' then overwrites them.
            Dim rowConfig_Handys_GrupoDeTrabajoRow As Config_Handys_GrupoDeTrabajoRow = CType(Me.NewRow,Config_Handys_GrupoDeTrabajoRow)
            ' Array order is the column order ItemArray assigns by: Terminal at 0, Salon3 at 12,
            ' Permitir_Cobrar at 25.
            Dim columnValuesArray() As Object = New Object() {Terminal, CodGrupoTrabajo, Descripcion, Grupo_Activo, Num_Perfil_DepArt, Tipo_Documento, Impresora, Diseno, Impresora_Comprobante, Diseno_Comprobante, Salon1, Salon2, Salon3, Salon4, Salon5, Peticion_Comensales, Aplicar_Hora_Feliz, Edicion_Aut_Menu, Edicion_Aut_FastFood, Peticion_Cambio, Tipo_Visualizacion_Comanda, Pago_Directo, No_Permitir_Cambio_Empleado_Por_Operacion, Obligatorio_EntrarComensales, Utilizar_FormasDePago_DelTpv, Permitir_Cobrar}
            ' ItemArray writes values by ordinal. More values than columns throws
            ' ArgumentException; fewer leave the remaining columns at their defaults.
            rowConfig_Handys_GrupoDeTrabajoRow.ItemArray = columnValuesArray
            ' Rows.Add attaches the row, raises the row-change events and checks constraints. If a
            ' constraint fails, it throws and the row is not added.
            Me.Rows.Add(rowConfig_Handys_GrupoDeTrabajoRow)
            ' Returns the same row object that is now attached, so later edits through it change
            ' the table.
            Return rowConfig_Handys_GrupoDeTrabajoRow
        End Function
    End Class

    Partial Public Class Config_Handys_GrupoDeTrabajoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table cached once, so each accessor reaches the column objects without
        ''' casting Me.Table again.
        ''' </summary>
        Private tableConfig_Handys_GrupoDeTrabajo As Config_Handys_GrupoDeTrabajoDataTable

        ''' <summary>
        ''' Friend constructor: rows are created through the table's NewRow, which passes the
        ''' DataRowBuilder, and never directly by callers.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor, so the cast here finds the owning
            ' typed table.
            Me.tableConfig_Handys_GrupoDeTrabajo = CType(Me.Table,Config_Handys_GrupoDeTrabajoDataTable)
        End Sub

        ''' <summary>
        ''' Getter pattern shared by every typed property. The indexer returns Object, and with
        ''' Option Strict Off the CType converts at run time. A DBNull value fails that conversion
        ''' with InvalidCastException, which is rethrown as StrongTypingException with the original
        ''' cast failure as its inner exception.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    ' The column comes from the table's TerminalColumn property, so a rebound
                    ' column field changes what this getter reads.
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer. On an attached row not inside
                ' BeginEdit, this raises the column- and row-change events and applies constraints
                ' at once.
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodGrupoTrabajo follows the same read, convert and rethrow path; a stored DBNull
        ''' surfaces as StrongTypingException instead of a null Decimal.
        ''' </summary>
        Public Property CodGrupoTrabajo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.CodGrupoTrabajoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupoTrabajo' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.CodGrupoTrabajoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter still throws on DBNull, because converting DBNull to String with CType
        ''' raises InvalidCastException rather than returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a string column stores DBNull, after which the getter above
                ' throws.
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Perfil_DepArt is read through the column the table exposes at array position 4 of
        ''' its add method.
        ''' </summary>
        Public Property Num_Perfil_DepArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Num_Perfil_DepArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Perfil_DepArt' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Num_Perfil_DepArtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Documento converts to Decimal; an integer stored in the column is widened by the
        ''' run-time conversion Option Strict Off allows.
        ''' </summary>
        Public Property Tipo_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Tipo_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Documento' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Tipo_DocumentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Impresora getter wraps a failed conversion in StrongTypingException naming this
        ''' column and table, so the message shows which field was empty.
        ''' </summary>
        Public Property Impresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.ImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.ImpresoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Diseno is the String partner of Impresora and has the same DBNull behaviour as
        ''' Descripcion.
        ''' </summary>
        Public Property Diseno() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.DisenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.DisenoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The receipt printer column uses the same Decimal conversion as Impresora.
        ''' </summary>
        Public Property Impresora_Comprobante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Impresora_ComprobanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Comprobante' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Impresora_ComprobanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The receipt layout string, which throws on DBNull like the other String getters.
        ''' </summary>
        Public Property Diseno_Comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Diseno_ComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Comprobante' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Diseno_ComprobanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Salon1 to Salon5 share one pattern. Each reads its own column, and a failure names that
        ''' column in the message.
        ''' </summary>
        Public Property Salon1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon1' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Second Salon value, read through Salon2Column.
        ''' </summary>
        Public Property Salon2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon2' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Third Salon value; in the add method it sits at position 12.
        ''' </summary>
        Public Property Salon3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon3' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Fourth Salon value, position 13 of the add method's array.
        ''' </summary>
        Public Property Salon4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon4' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last Salon value, position 14; the Boolean flags begin right after it.
        ''' </summary>
        Public Property Salon5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon5' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Salon5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter. A stored DBNull throws StrongTypingException, so callers that allow an
        ''' empty flag must check for DBNull before reading.
        ''' </summary>
        Public Property Peticion_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Peticion_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Comensales' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Peticion_ComensalesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Aplicar_Hora_Feliz is read and written exactly like Peticion_Comensales.
        ''' </summary>
        Public Property Aplicar_Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Aplicar_Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Hora_Feliz' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Aplicar_Hora_FelizColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Edicion_Aut_Menu flag; the setter boxes the Boolean into the column through the indexer.
        ''' </summary>
        Public Property Edicion_Aut_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Edicion_Aut_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edicion_Aut_Menu' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Edicion_Aut_MenuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Edicion_Aut_FastFood flag, array position 18 of the add method.
        ''' </summary>
        Public Property Edicion_Aut_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Edicion_Aut_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edicion_Aut_FastFood' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Edicion_Aut_FastFoodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Peticion_Cambio closes the first Boolean run at position 19.
        ''' </summary>
        Public Property Peticion_Cambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Peticion_CambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Cambio' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Peticion_CambioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Visualizacion_Comanda is a Decimal read between the two Boolean runs.
        ''' </summary>
        Public Property Tipo_Visualizacion_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Tipo_Visualizacion_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Visualizacion_Comanda' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Tipo_Visualizacion_ComandaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Pago_Directo is a Decimal, not a Boolean, so it converts with CType to Decimal.
        ''' </summary>
        Public Property Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pago_Directo' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Pago_DirectoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of the trailing Boolean flags, position 22.
        ''' </summary>
        Public Property No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Permitir_Cambio_Empleado_Por_Operacion' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Obligatorio_EntrarComensales flag, position 23, same read path.
        ''' </summary>
        Public Property Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_EntrarComensales' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Utilizar_FormasDePago_DelTpv flag at position 24.
        ''' </summary>
        Public Property Utilizar_FormasDePago_DelTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Handys_GrupoDeTrabajo.Utilizar_FormasDePago_DelTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizar_FormasDePago_DelTpv' in table 'Config_Handys_GrupoDeTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Handys_GrupoDeTrabajo.Utilizar_FormasDePago_DelTpvColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument pairing the affected row with the DataRowAction; both values are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    Public Class Config_Handys_GrupoDeTrabajoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Handys_GrupoDeTrabajoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row as given without checks, so the Row property returns Nothing if Nothing
        ''' was passed in.
        ''' </summary>
        Public Sub New(ByVal row As Config_Handys_GrupoDeTrabajoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object the table is changing, so handlers see its current values.
        ''' </summary>
        Public ReadOnly Property Row() As Config_Handys_GrupoDeTrabajoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction the base table reported, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Config_Android_FormasPagoDataTable

        ''' <summary>
        ''' Raised by OnRowDeleted below after the base handlers have run.
        ''' </summary>
        Public Event Config_Android_FormasPagoRowDeleted As Config_Android_FormasPagoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row taken from NewConfig_Android_FormasPagoRow; Rows.Add rejects a row that
        ''' belongs to another table.
        ''' </summary>
        Public Overloads Sub AddConfig_Android_FormasPagoRow(ByVal row As Config_Android_FormasPagoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from four decimals. InitClass adds the columns in the same order as this
        ''' array, so AddConfig_Android_FormasPagoRow(5, 2, 1, 3) gives Terminal 5, CodGrupoTrabajo
        ''' 2, Linea 1, FormaDePago 3.
        ''' </summary>
        Public Overloads Function AddConfig_Android_FormasPagoRow(ByVal Terminal As Decimal, ByVal CodGrupoTrabajo As Decimal, ByVal Linea As Decimal, ByVal FormaDePago As Decimal) As Config_Android_FormasPagoRow
            Dim rowConfig_Android_FormasPagoRow As Config_Android_FormasPagoRow = CType(Me.NewRow,Config_Android_FormasPagoRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, CodGrupoTrabajo, Linea, FormaDePago}
            ' The ItemArray positions 0 to 3 match the column ordinals InitClass assigns.
            rowConfig_Android_FormasPagoRow.ItemArray = columnValuesArray
            ' The row-change events and the typed events from the overrides fire during this Add.
            Me.Rows.Add(rowConfig_Android_FormasPagoRow)
            Return rowConfig_Android_FormasPagoRow
        End Function

        ''' <summary>
        ''' Schema-only copy of this table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base uses CreateInstance, so the result is a Config_Android_FormasPagoDataTable
            ' and the cast holds.
            Dim cln As Config_Android_FormasPagoDataTable = CType(MyBase.Clone,Config_Android_FormasPagoDataTable)
            ' Rebinds the four column fields to the clone's own columns by name.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create this typed class rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Android_FormasPagoDataTable()
        End Function

        ''' <summary>
        ''' Binds the column fields to the columns currently in Columns by name. A missing name
        ''' leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCodGrupoTrabajo = MyBase.Columns("CodGrupoTrabajo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFormaDePago = MyBase.Columns("FormaDePago")
        End Sub

        ''' <summary>
        ''' Creates the four Decimal columns with no expression and Element mapping, so each is
        ''' written as a child element in XML. The add order gives ordinals 0 to 3.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCodGrupoTrabajo = New Global.System.Data.DataColumn("CodGrupoTrabajo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupoTrabajo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFormaDePago = New Global.System.Data.DataColumn("FormaDePago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaDePago)
        End Sub

        ''' <summary>
        ''' NewRow returns the typed row because NewRowFromBuilder below builds one; the new row is
        ''' detached until added.
        ''' </summary>
        Public Function NewConfig_Android_FormasPagoRow() As Config_Android_FormasPagoRow
            Return CType(Me.NewRow,Config_Android_FormasPagoRow)
        End Function

        ''' <summary>
        ''' Called by the base whenever it needs a row, so every row of this table is a
        ''' Config_Android_FormasPagoRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Android_FormasPagoRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class to use when it creates arrays of rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Android_FormasPagoRow)
        End Function

        ''' <summary>
        ''' Calls the base first so plain RowChanged handlers run before the typed
        ''' Config_Android_FormasPagoRowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Android_FormasPagoRowChanged(Me, New Config_Android_FormasPagoRowChangeEvent(CType(e.Row,Config_Android_FormasPagoRow), e.Action))
        End Sub

        ''' <summary>
        ''' If a base RowChanging handler throws, the change is aborted and the typed event is never
        ''' raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Android_FormasPagoRowChanging(Me, New Config_Android_FormasPagoRowChangeEvent(CType(e.Row,Config_Android_FormasPagoRow), e.Action))
        End Sub

        ''' <summary>
        ''' The typed deleted event fires after the base one; by then the row is in the Deleted
        ''' state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Android_FormasPagoRowDeleted(Me, New Config_Android_FormasPagoRowChangeEvent(CType(e.Row,Config_Android_FormasPagoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete is applied, after the base RowDeleting handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Android_FormasPagoRowDeleting(Me, New Config_Android_FormasPagoRowChangeEvent(CType(e.Row,Config_Android_FormasPagoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
        ''' delete remains to be saved.
        ''' </summary>
        Public Sub RemoveConfig_Android_FormasPagoRow(ByVal row As Config_Android_FormasPagoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Android_FormasPagoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owner table, set once in the constructor.
        ''' </summary>
        Private tableConfig_Android_FormasPago As Config_Android_FormasPagoDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder, which passes the builder along.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Android_FormasPago = CType(Me.Table,Config_Android_FormasPagoDataTable)
        End Sub

        ''' <summary>
        ''' Decimal getter; a DBNull Terminal throws StrongTypingException. IsTerminalNull lets
        ''' callers test for that first.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android_FormasPago.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Android_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android_FormasPago.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodGrupoTrabajo has the same conversion and rethrow as Terminal.
        ''' </summary>
        Public Property CodGrupoTrabajo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android_FormasPago.CodGrupoTrabajoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupoTrabajo' in table 'Config_Android_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android_FormasPago.CodGrupoTrabajoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is column ordinal 2, filled from the third value of the add method.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android_FormasPago.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_Android_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android_FormasPago.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FormaDePago is ordinal 3, the last column InitClass adds.
        ''' </summary>
        Public Property FormaDePago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android_FormasPago.FormaDePagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaDePago' in table 'Config_Android_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android_FormasPago.FormaDePagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Terminal holds DBNull. Checking this before reading Terminal avoids the
        ''' StrongTypingException its getter throws.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Android_FormasPago.TerminalColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for payment-form row events, built by the table's four OnRow overrides from
    ''' the base event's row and action.
    ''' </summary>
    Public Class Config_Android_FormasPagoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Android_FormasPagoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The overrides pass e.Row cast to Config_Android_FormasPagoRow together with e.Action.
        ''' </summary>
        Public Sub New(ByVal row As Config_Android_FormasPagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row the table is changing.
        ''' </summary>
        Public ReadOnly Property Row() As Config_Android_FormasPagoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action the base reported for this change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Config_AndroidDataTable

        ''' <summary>
        ''' Column fields for Config_Android. Each is read by its Column property, and the typed row
        ''' accessors index through those properties.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal in the row accessor, paired with the String IP_Escucha.
        ''' </summary>
        Private columnPuerto_Escucha As Global.System.Data.DataColumn

        Private columnIP_Escucha As Global.System.Data.DataColumn

        Private columnPuerto_Notificaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' First of nine IP_Handy columns, all exposed as Strings by the row class.
        ''' </summary>
        Private columnIP_Handy1 As Global.System.Data.DataColumn

        Private columnIP_Handy2 As Global.System.Data.DataColumn

        Private columnIP_Handy3 As Global.System.Data.DataColumn

        Private columnIP_Handy4 As Global.System.Data.DataColumn

        Private columnIP_Handy5 As Global.System.Data.DataColumn

        Private columnIP_Handy6 As Global.System.Data.DataColumn

        Private columnIP_Handy7 As Global.System.Data.DataColumn

        Private columnIP_Handy8 As Global.System.Data.DataColumn

        Private columnIP_Handy9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' First of nine Grupo_Obligatorio columns; the row class reads each one as a Decimal.
        ''' </summary>
        Private columnGrupo_Obligatorio1 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio2 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio3 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio4 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio5 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio6 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio7 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio8 As Global.System.Data.DataColumn

        Private columnGrupo_Obligatorio9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' First of nine Camarero_Obligatorio columns, also read as Decimals.
        ''' </summary>
        Private columnCamarero_Obligatorio1 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio2 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio3 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio4 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio5 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio6 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio7 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio8 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Read as a Boolean by the row's Activar_Modo_Demo property.
        ''' </summary>
        Private columnActivar_Modo_Demo As Global.System.Data.DataColumn

        Private columnTipo_Comunicacion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "Config_Android" and runs InitClass inside BeginInit and EndInit, the
        ''' same pattern as the other tables.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Android"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies another table's settings, not its columns. The source must belong to a DataSet
        ''' because its values are compared with table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when different from the set, so a matching value stays inherited from
            ' the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locale is compared by name string, as in the other copy constructors.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Always copied, because these two settings are not inherited from the set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached Terminal column that the row's Terminal accessor indexes through.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Column the row's Decimal Puerto_Escucha accessor reads.
        ''' </summary>
        Public ReadOnly Property Puerto_EscuchaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Escucha
            End Get
        End Property

        ''' <summary>
        ''' Column behind the String IP_Escucha accessor.
        ''' </summary>
        Public ReadOnly Property IP_EscuchaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Escucha
            End Get
        End Property

        Public ReadOnly Property Puerto_NotificacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Notificaciones
            End Get
        End Property

        ''' <summary>
        ''' IP_Handy1Column through IP_Handy9Column follow one pattern, each returning its own
        ''' cached field.
        ''' </summary>
        Public ReadOnly Property IP_Handy1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy1
            End Get
        End Property

        Public ReadOnly Property IP_Handy2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy2
            End Get
        End Property

        Public ReadOnly Property IP_Handy3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy3
            End Get
        End Property

        Public ReadOnly Property IP_Handy4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy4
            End Get
        End Property

        Public ReadOnly Property IP_Handy5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy5
            End Get
        End Property

        Public ReadOnly Property IP_Handy6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy6
            End Get
        End Property

        Public ReadOnly Property IP_Handy7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy7
            End Get
        End Property

        Public ReadOnly Property IP_Handy8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy8
            End Get
        End Property

        Public ReadOnly Property IP_Handy9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy9
            End Get
        End Property

        ''' <summary>
        ''' Grupo_Obligatorio1Column through Grupo_Obligatorio6Column each return their own cached
        ''' field, like the IP columns.
        ''' </summary>
        Public ReadOnly Property Grupo_Obligatorio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio1
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio2
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio3
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio4
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio5
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio6
            End Get
        End Property

        ''' <summary>
        ''' Runs the base RowChanging handlers first; if one throws, the typed
        ''' Config_AndroidRowChanging event is skipped.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_AndroidRowChanging(Me, New Config_AndroidRowChangeEvent(CType(e.Row,Config_AndroidRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event, raised after the base handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_AndroidRowDeleted(Me, New Config_AndroidRowChangeEvent(CType(e.Row,Config_AndroidRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event, raised before the row is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_AndroidRowDeleting(Me, New Config_AndroidRowChangeEvent(CType(e.Row,Config_AndroidRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row at once rather than marking it Deleted, so nothing is left pending for
        ''' that row.
        ''' </summary>
        Public Sub RemoveConfig_AndroidRow(ByVal row As Config_AndroidRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_AndroidRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owner table cached at construction and used by every accessor below.
        ''' </summary>
        Private tableConfig_Android As Config_AndroidDataTable

        ''' <summary>
        ''' Created through the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Android = CType(Me.Table,Config_AndroidDataTable)
        End Sub

        ''' <summary>
        ''' Same read, convert and rethrow path as the other typed rows; a DBNull Terminal throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter; DBNull throws instead of returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts the stored value to Decimal; a DBNull port throws StrongTypingException.
        ''' </summary>
        Public Property Puerto_Escucha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Puerto_EscuchaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto_Escucha' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Puerto_EscuchaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column; an empty-but-present string reads fine, while DBNull throws.
        ''' </summary>
        Public Property IP_Escucha() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_EscuchaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Escucha' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_EscuchaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IP_Handy1 through IP_Handy9 repeat this String pattern, each naming its own column in
        ''' the error message.
        ''' </summary>
        Public Property IP_Handy1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy1' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Second handheld address, read through IP_Handy2Column.
        ''' </summary>
        Public Property IP_Handy2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy2' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Third address column; assigning Nothing stores DBNull, which this getter then rejects.
        ''' </summary>
        Public Property IP_Handy3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy3' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Fourth address, same conversion.
        ''' </summary>
        Public Property IP_Handy4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy4' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Fifth address, same conversion.
        ''' </summary>
        Public Property IP_Handy5() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy5' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Sixth address, same conversion.
        ''' </summary>
        Public Property IP_Handy6() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy6' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Seventh address, same conversion.
        ''' </summary>
        Public Property IP_Handy7() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy7' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Eighth address, same conversion.
        ''' </summary>
        Public Property IP_Handy8() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy8' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Ninth and last IP_Handy address.
        ''' </summary>
        Public Property IP_Handy9() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.IP_Handy9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy9' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.IP_Handy9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Grupo_Obligatorio1 through 9 are Decimals. Each getter throws StrongTypingException on
        ''' DBNull and names its own column.
        ''' </summary>
        Public Property Grupo_Obligatorio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio1' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio1Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio2' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio2Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio3' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio3Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio4' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio4Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio5' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio5Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio6' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Read through Grupo_Obligatorio7Column, like the six columns before it.
        ''' </summary>
        Public Property Grupo_Obligatorio7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio7' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio7Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio8' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the nine Grupo_Obligatorio values.
        ''' </summary>
        Public Property Grupo_Obligatorio9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Grupo_Obligatorio9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio9' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Grupo_Obligatorio9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Camarero_Obligatorio1 through 9 follow the same Decimal pattern as the Grupo_Obligatorio
        ''' series.
        ''' </summary>
        Public Property Camarero_Obligatorio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio1' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio1Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio2' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio2Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio3' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio3Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio4' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Fifth Camarero_Obligatorio value, read through Camarero_Obligatorio5Column.
        ''' </summary>
        Public Property Camarero_Obligatorio5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio5' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio5Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio6' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio6Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio7' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio7Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio8' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the nine Camarero_Obligatorio values.
        ''' </summary>
        Public Property Camarero_Obligatorio9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Camarero_Obligatorio9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio9' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Camarero_Obligatorio9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter; a DBNull flag throws StrongTypingException instead of reading as False.
        ''' </summary>
        Public Property Activar_Modo_Demo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Android.Activar_Modo_DemoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Modo_Demo' in table 'Config_Android' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Android.Activar_Modo_DemoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for Config_Android row events, carrying the typed row and the base
    ''' DataRowAction.
    ''' </summary>
    Public Class Config_AndroidRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_AndroidRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values unchanged; nothing here validates them.
        ''' </summary>
        Public Sub New(ByVal row As Config_AndroidRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row being changed or deleted.
        ''' </summary>
        Public ReadOnly Property Row() As Config_AndroidRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action reported by the base table event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
