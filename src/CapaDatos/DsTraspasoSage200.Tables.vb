Option Strict Off
Option Explicit On

' Typed DataSet DsTraspasoSage200: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsTraspasoSage200

    ''' <summary>
    ''' Typed handle on the DtDiario table held in the base Tables collection. InitClass sets it
    ''' while building the schema, and InitVars resets it by looking the table up by name, so it
    ''' becomes Nothing once that table has been removed from Tables.
    ''' </summary>
    Private tableDtDiario As DtDiarioDataTable

    ''' <summary>
    ''' Kept in step with Tables in the same way as tableDtDiario. After PlanContable is removed
    ''' from Tables, callers reading the PlanContable property get Nothing rather than an exception.
    ''' </summary>
    Private tablePlanContable As PlanContableDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass writes the same value again, and Clone copies it across so a clone
    ''' serializes the same way as its source.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Creates an empty dataset that already holds both typed tables, so callers can fill DtDiario
    ''' or PlanContable right after construction without adding any table themselves.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema work, so the dataset counts as initializing
        ' until both tables from InitClass have been added.
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both the table and the relation collections, and SchemaChanged
        ' reacts only to removals. It is hooked only after InitClass has added DtDiario and
        ' PlanContable, so those first two additions never reach it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached typed table instead of searching Tables by name on each call. Browsable
    ''' false keeps it out of property grids, and Content visibility makes the designer serializer
    ''' write the table's contents rather than replace the object.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDiario() As DtDiarioDataTable
        Get
            Return Me.tableDtDiario
        End Get
    End Property

    ''' <summary>
    ''' Follows the same pattern as DtDiario: the value is the field that InitVars maintains. If
    ''' PlanContable has been removed from Tables this returns Nothing, so callers must test it
    ''' before reading rows.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlanContable() As PlanContableDataTable
        Get
            Return Me.tablePlanContable
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base property with the value held in _schemaSerializationMode. IncludeSchema,
    ''' which InitClass sets, writes the schema together with the data when the dataset is
    ''' serialized. ExcludeSchema leaves the receiving side to rebuild the tables through
    ''' InitializeDerivedDataSet.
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
    ''' Hides the base property with one that returns the very same collection, so code holding a
    ''' typed reference and code holding a plain DataSet reference see the same tables. Adding or
    ''' removing through it still raises the CollectionChanged events hooked in the constructor.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the base relation collection unchanged. Removing a relation through it fires
    ''' SchemaChanged, which re-reads both typed table fields even though no table changed.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this when the derived class must supply its own tables, for example
    ''' when deserializing a stream written with ExcludeSchema. It repeats the constructor's
    ''' BeginInit, InitClass and EndInit sequence, so DtDiario and PlanContable exist before rows
    ''' are loaded. Unlike the constructor, it attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Produces a dataset with the same tables and columns but no rows. The base Clone creates the
    ''' new instance and fills its Tables itself, so InitVars must point the copy's typed fields at
    ''' those tables. Without it, the copy's DtDiario and PlanContable properties could refer to
    ''' tables outside its own collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTraspasoSage200 = CType(MyBase.Clone,DsTraspasoSage200)
        cln.InitVars
        ' The serialization mode lives in a private field that the base Clone does not copy, so it
        ' is copied by hand. Otherwise a source set to ExcludeSchema would give a clone with the
        ' IncludeSchema value written by InitClass.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand used by Clone and SchemaChanged: it rebinds both table fields and also asks each
    ''' table still present to rebind its own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by its exact name, so the tables must keep the names DtDiario and
    ''' PlanContable. A name not found in Tables gives Nothing, which the null checks then skip. A
    ''' table with the right name but of a plain DataTable class makes the CType throw
    ''' InvalidCastException. With initTable False, only the dataset's own fields are refreshed and
    ''' the tables' column fields are left as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtDiario = CType(MyBase.Tables("DtDiario"),DtDiarioDataTable)
        ' The table-level InitVars is reached only when requested and only when the lookup found a
        ' table, so a removed table never causes a call on Nothing.
        If (initTable = true) Then
            If (Not (Me.tableDtDiario) Is Nothing) Then
                Me.tableDtDiario.InitVars
            End If
        End If
        ' Repeats the lookup for PlanContable on its own; failing to find DtDiario does not stop
        ' this field from being refreshed.
        Me.tablePlanContable = CType(MyBase.Tables("PlanContable"),PlanContableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanContable) Is Nothing) Then
                Me.tablePlanContable.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset identity used for XML reading and writing, then creates the two typed
    ''' tables. It runs from the constructor and from InitializeDerivedDataSet, each time between
    ''' BeginInit and EndInit. It creates tables unconditionally, so running it on a dataset that
    ''' already holds tables with these names would fail on the duplicate table name.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTraspasoSage200"
        Me.Prefix = ""
        ' Namespace and DataSetName together identify the root element when the dataset is written
        ' to or read from XML. XML produced elsewhere must carry the same values to load into
        ' these tables.
        Me.Namespace = "http://tempuri.org/DsTraspasoSage200.xsd"
        ' With constraints enforced, any unique or foreign-key constraint on these tables is
        ' checked on each row change and load. A bulk load that passes through inconsistent states
        ' needs EnforceConstraints set to False first; setting it back to True afterwards checks
        ' all rows at once.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each field is assigned before its Add, so the typed property works immediately. The
        ' order of the two Add calls fixes their positions in Tables: DtDiario at index 0 and
        ' PlanContable at index 1.
        Me.tableDtDiario = New DtDiarioDataTable()
        MyBase.Tables.Add(Me.tableDtDiario)
        Me.tablePlanContable = New PlanContableDataTable()
        MyBase.Tables.Add(Me.tablePlanContable)
    End Sub

    ''' <summary>
    ''' Acts only on Remove actions, since a removal may take away DtDiario or PlanContable and
    ''' leave a field pointing at a table no longer in the dataset; InitVars then sets that field to
    ''' Nothing. Additions are ignored, so a table named DtDiario added later is not picked up until
    ''' something calls InitVars. Clearing the collection reports Refresh, which this handler also
    ''' ignores.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the typed row events of DtDiarioDataTable. Handlers receive the row
    ''' already cast to DtDiarioRow, together with the DataRowAction that caused the event.
    ''' </summary>
    Public Delegate Sub DtDiarioRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDiarioRowChangeEvent)

    ''' <summary>
    ''' Counterpart for PlanContableDataTable, carrying a PlanContableRow and its action.
    ''' </summary>
    Public Delegate Sub PlanContableRowChangeEventHandler(ByVal sender As Object, ByVal e As PlanContableRowChangeEvent)

    Partial Public Class DtDiarioDataTable

        ''' <summary>
        ''' Copies table-level settings from another table, without copying any columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken only when the source table overrides its
        ''' dataset's value. A table that merely inherited those values therefore leaves this one
        ''' free to inherit from whichever dataset it joins. The source table must belong to a
        ''' DataSet, because each comparison reads table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two separate CultureInfo objects
            ' for the same culture, such as two es-ES instances, count as equal and trigger no
            ' copy.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, with no comparison
            ' against the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each ...Column property returns the DataColumn object created once in InitClass. The
        ''' typed row properties index rows with these objects, which avoids a name lookup on each
        ''' access.
        ''' </summary>
        Public ReadOnly Property CodigoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEmpresa
            End Get
        End Property

        Public ReadOnly Property AsientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsiento
            End Get
        End Property

        ''' <summary>
        ''' Like every column in this table, FechaAsiento is typed String in InitClass, so any date
        ''' it holds is compared as text. A DataView sort or a Select comparison orders by
        ''' characters, not by calendar, so the result depends on how the text was formatted.
        ''' </summary>
        Public ReadOnly Property FechaAsientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAsiento
            End Get
        End Property

        Public ReadOnly Property FechaOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaOperacion
            End Get
        End Property

        Public ReadOnly Property FechaExpedicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaExpedicion
            End Get
        End Property

        Public ReadOnly Property CargoAbonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoAbono
            End Get
        End Property

        Public ReadOnly Property CodigoCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCuenta
            End Get
        End Property

        Public ReadOnly Property ContrapartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContrapartida
            End Get
        End Property

        Public ReadOnly Property CodigoCanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCanal
            End Get
        End Property

        Public ReadOnly Property IdDelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDelegacion
            End Get
        End Property

        Public ReadOnly Property CodigoProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProyecto
            End Get
        End Property

        Public ReadOnly Property CodigoDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDepartamento
            End Get
        End Property

        Public ReadOnly Property CodigoSeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoSeccion
            End Get
        End Property

        Public ReadOnly Property ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario
            End Get
        End Property

        ''' <summary>
        ''' ImporteAsiento is String too, so sorting on it is textual: '100' comes before '20'.
        ''' Totals have to be computed by parsing each value first.
        ''' </summary>
        Public ReadOnly Property ImporteAsientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteAsiento
            End Get
        End Property

        Public ReadOnly Property TipoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFactura
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura
            End Get
        End Property

        Public ReadOnly Property SufacturaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSufacturaNo
            End Get
        End Property

        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property

        Public ReadOnly Property DocumentoContaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoConta
            End Get
        End Property

        Public ReadOnly Property Descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion1
            End Get
        End Property

        Public ReadOnly Property ComentarioSIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentarioSII
            End Get
        End Property

        Public ReadOnly Property ClaveOperacionFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveOperacionFactura
            End Get
        End Property

        Public ReadOnly Property CodigoTerritorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTerritorio
            End Get
        End Property

        ''' <summary>
        ''' First of five numbered groups, suffixed 1 to 5. Each group holds CodigoTransaccion,
        ''' CodigoIva, BaseIva, PorIVA, a Cuota column, PorRecargoEquivalencia and
        ''' RecargoEquivalencia. The groups differ only in suffix, but the Cuota accessors vary in
        ''' case: Cuotaiva1, CuotaIVA2, CuotaIva3, CuotaIVa4, CuotaIva5.
        ''' </summary>
        Public ReadOnly Property CodigoTransaccion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTransaccion1
            End Get
        End Property

        Public ReadOnly Property CodigoIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIva1
            End Get
        End Property

        Public ReadOnly Property BaseIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseIva1
            End Get
        End Property

        Public ReadOnly Property PorIVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorIVA1
            End Get
        End Property

        ''' <summary>
        ''' The accessor and field spell Cuotaiva1, while the column was created with the name
        ''' CuotaIva1. Lookups by string succeed either way, because DataColumnCollection matches
        ''' names case-insensitively when no other column differs only by case.
        ''' </summary>
        Public ReadOnly Property Cuotaiva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuotaiva1
            End Get
        End Property

        Public ReadOnly Property PorRecargoEquivalencia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorRecargoEquivalencia1
            End Get
        End Property

        Public ReadOnly Property RecargoEquivalencia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia1
            End Get
        End Property

        ''' <summary>
        ''' The four retention columns, CodigoRetencion through ImporteRetencion, sit between the
        ''' first and second numbered groups, so code that walks the groups by ordinal must step
        ''' over them.
        ''' </summary>
        Public ReadOnly Property CodigoRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoRetencion
            End Get
        End Property

        Public ReadOnly Property BaseRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseRetencion
            End Get
        End Property

        Public ReadOnly Property PorRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorRetencion
            End Get
        End Property

        Public ReadOnly Property ImporteRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRetencion
            End Get
        End Property

        Public ReadOnly Property CodigoTransaccion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTransaccion2
            End Get
        End Property

        Public ReadOnly Property CodigoIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIva2
            End Get
        End Property

        Public ReadOnly Property BaseIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseIva2
            End Get
        End Property

        Public ReadOnly Property PorIVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorIVA2
            End Get
        End Property

        Public ReadOnly Property CuotaIVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuotaIVA2
            End Get
        End Property

        Public ReadOnly Property PorRecargoEquivalencia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorRecargoEquivalencia2
            End Get
        End Property

        Public ReadOnly Property RecargoEquivalencia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia2
            End Get
        End Property

        Public ReadOnly Property CodigoTransaccion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTransaccion3
            End Get
        End Property

        Public ReadOnly Property CodigoIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIva3
            End Get
        End Property

        Public ReadOnly Property BaseIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseIva3
            End Get
        End Property

        Public ReadOnly Property PorIVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorIVA3
            End Get
        End Property

        Public ReadOnly Property CuotaIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuotaIva3
            End Get
        End Property

        Public ReadOnly Property PorRecargoEquivalencia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorRecargoEquivalencia3
            End Get
        End Property

        Public ReadOnly Property RecargoEquivalencia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia3
            End Get
        End Property

        Public ReadOnly Property CodigoTransaccion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTransaccion4
            End Get
        End Property

        Public ReadOnly Property CodigoIva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIva4
            End Get
        End Property

        Public ReadOnly Property BaseIva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseIva4
            End Get
        End Property

        Public ReadOnly Property PorIVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorIVA4
            End Get
        End Property

        Public ReadOnly Property CuotaIVa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuotaIVa4
            End Get
        End Property

        Public ReadOnly Property PorRecargoEquivalencia4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorRecargoEquivalencia4
            End Get
        End Property

        Public ReadOnly Property RecargoEquivalencia4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia4
            End Get
        End Property

        Public ReadOnly Property CodigoTransaccion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTransaccion5
            End Get
        End Property

        Public ReadOnly Property CodigoIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIva5
            End Get
        End Property

        Public ReadOnly Property BaseIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseIva5
            End Get
        End Property

        Public ReadOnly Property PorIVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorIVA5
            End Get
        End Property

        Public ReadOnly Property CuotaIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuotaIva5
            End Get
        End Property

        Public ReadOnly Property PorRecargoEquivalencia5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorRecargoEquivalencia5
            End Get
        End Property

        Public ReadOnly Property RecargoEquivalencia5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia5
            End Get
        End Property

        ''' <summary>
        ''' Starts the block of columns about rectifying invoices and the original invoice, which
        ''' runs up to CuotaIvaOriginal.
        ''' </summary>
        Public ReadOnly Property ClaseAbonoRectificativasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaseAbonoRectificativas
            End Get
        End Property

        Public ReadOnly Property TipoRectificativaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRectificativa
            End Get
        End Property

        Public ReadOnly Property EjercicioFacturaOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjercicioFacturaOriginal
            End Get
        End Property

        Public ReadOnly Property SerieFacturaOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieFacturaOriginal
            End Get
        End Property

        Public ReadOnly Property NumeroFacturaOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroFacturaOriginal
            End Get
        End Property

        Public ReadOnly Property FechaFacturaOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFacturaOriginal
            End Get
        End Property

        Public ReadOnly Property BaseImponibleOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseImponibleOriginal
            End Get
        End Property

        Public ReadOnly Property CuotaIvaOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuotaIvaOriginal
            End Get
        End Property

        Public ReadOnly Property LibreA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibreA1
            End Get
        End Property

        Public ReadOnly Property LibreA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibreA2
            End Get
        End Property

        Public ReadOnly Property TipoCarteraIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCarteraIME
            End Get
        End Property

        ''' <summary>
        ''' ImporteVto and FechaVto come in four numbered pairs, amount first and date second. Both
        ''' are String, like the rest of the table.
        ''' </summary>
        Public ReadOnly Property ImporteVto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteVto1
            End Get
        End Property

        Public ReadOnly Property FechaVto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVto1
            End Get
        End Property

        Public ReadOnly Property ImporteVto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteVto2
            End Get
        End Property

        Public ReadOnly Property FechaVto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVto2
            End Get
        End Property

        Public ReadOnly Property ImporteVto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteVto3
            End Get
        End Property

        Public ReadOnly Property FechaVto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVto3
            End Get
        End Property

        Public ReadOnly Property ImporteVto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteVto4
            End Get
        End Property

        Public ReadOnly Property FechaVto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVto4
            End Get
        End Property

        ''' <summary>
        ''' SiglaNacion and CifDni have namesakes in PlanContable, but they are distinct DataColumn
        ''' objects. A column object from one table cannot index a row of the other; that throws
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property SiglaNacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiglaNacion
            End Get
        End Property

        Public ReadOnly Property CifDniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCifDni
            End Get
        End Property

        ''' <summary>
        ''' IsNombreNull in DtDiarioRow uses this column to test for DBNull without reading the
        ''' value.
        ''' </summary>
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        ''' <summary>
        ''' NumeroFacturaInicial and NumeroFacturaFinal are the last two columns created, at
        ''' ordinals 86 and 87, making 88 columns in all.
        ''' </summary>
        Public ReadOnly Property NumeroFacturaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroFacturaInicial
            End Get
        End Property

        Public ReadOnly Property NumeroFacturaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroFacturaFinal
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted until AcceptChanges drops them.
        ''' For example, 10 loaded rows of which 2 were deleted still give 10 here, so loops over
        ''' Count and Item must expect deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to DtDiarioRow, which succeeds because NewRowFromBuilder builds only
        ''' that type. An index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDiarioRow
            Get
                Return CType(Me.Rows(index),DtDiarioRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, after the base RowChanging
        ''' event. An exception thrown by a handler propagates out of the operation that caused the
        ''' change.
        ''' </summary>
        Public Event DtDiarioRowChanging As DtDiarioRowChangeEventHandler

        ''' <summary>
        ''' Creates the columns in a fixed order, which sets their ordinals from 0 for CodigoEmpresa
        ''' to 87 for NumeroFacturaFinal; code that reads rows by position depends on this order.
        ''' Every column is String, has no expression and uses Element mapping, so each is written
        ''' as a child element in XML. Each value in a new row starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigoEmpresa = New Global.System.Data.DataColumn("CodigoEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEmpresa)
            Me.columnAsiento = New Global.System.Data.DataColumn("Asiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsiento)
            Me.columnFechaAsiento = New Global.System.Data.DataColumn("FechaAsiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAsiento)
            Me.columnFechaOperacion = New Global.System.Data.DataColumn("FechaOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaOperacion)
            Me.columnFechaExpedicion = New Global.System.Data.DataColumn("FechaExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaExpedicion)
            Me.columnCargoAbono = New Global.System.Data.DataColumn("CargoAbono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoAbono)
            Me.columnCodigoCuenta = New Global.System.Data.DataColumn("CodigoCuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCuenta)
            Me.columnContrapartida = New Global.System.Data.DataColumn("Contrapartida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContrapartida)
            Me.columnCodigoCanal = New Global.System.Data.DataColumn("CodigoCanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCanal)
            Me.columnIdDelegacion = New Global.System.Data.DataColumn("IdDelegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDelegacion)
            Me.columnCodigoProyecto = New Global.System.Data.DataColumn("CodigoProyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProyecto)
            Me.columnCodigoDepartamento = New Global.System.Data.DataColumn("CodigoDepartamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDepartamento)
            Me.columnCodigoSeccion = New Global.System.Data.DataColumn("CodigoSeccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoSeccion)
            Me.columnComentario = New Global.System.Data.DataColumn("Comentario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario)
            Me.columnImporteAsiento = New Global.System.Data.DataColumn("ImporteAsiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteAsiento)
            Me.columnTipoFactura = New Global.System.Data.DataColumn("TipoFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFactura)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnSufacturaNo = New Global.System.Data.DataColumn("SufacturaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSufacturaNo)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnDocumentoConta = New Global.System.Data.DataColumn("DocumentoConta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoConta)
            Me.columnDescripcion1 = New Global.System.Data.DataColumn("Descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion1)
            Me.columnComentarioSII = New Global.System.Data.DataColumn("ComentarioSII", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentarioSII)
            Me.columnClaveOperacionFactura = New Global.System.Data.DataColumn("ClaveOperacionFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveOperacionFactura)
            Me.columnCodigoTerritorio = New Global.System.Data.DataColumn("CodigoTerritorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerritorio)
            ' Group 1 takes ordinals 25 to 31 and the retention columns 32 to 35. Groups 2 to 5
            ' then start at 36, 43, 50 and 57, seven columns each. For example, CodigoIva3 is at
            ' 44 and RecargoEquivalencia5 at 63.
            Me.columnCodigoTransaccion1 = New Global.System.Data.DataColumn("CodigoTransaccion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTransaccion1)
            Me.columnCodigoIva1 = New Global.System.Data.DataColumn("CodigoIva1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIva1)
            Me.columnBaseIva1 = New Global.System.Data.DataColumn("BaseIva1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseIva1)
            Me.columnPorIVA1 = New Global.System.Data.DataColumn("PorIVA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorIVA1)
            ' The name passed here, CuotaIva1, is the one used for the XML element and for by-name
            ' mapping, not the field's spelling Cuotaiva1.
            Me.columnCuotaiva1 = New Global.System.Data.DataColumn("CuotaIva1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuotaiva1)
            Me.columnPorRecargoEquivalencia1 = New Global.System.Data.DataColumn("PorRecargoEquivalencia1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorRecargoEquivalencia1)
            Me.columnRecargoEquivalencia1 = New Global.System.Data.DataColumn("RecargoEquivalencia1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia1)
            Me.columnCodigoRetencion = New Global.System.Data.DataColumn("CodigoRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoRetencion)
            Me.columnBaseRetencion = New Global.System.Data.DataColumn("BaseRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseRetencion)
            Me.columnPorRetencion = New Global.System.Data.DataColumn("PorRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorRetencion)
            Me.columnImporteRetencion = New Global.System.Data.DataColumn("ImporteRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRetencion)
            Me.columnCodigoTransaccion2 = New Global.System.Data.DataColumn("CodigoTransaccion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTransaccion2)
            Me.columnCodigoIva2 = New Global.System.Data.DataColumn("CodigoIva2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIva2)
            Me.columnBaseIva2 = New Global.System.Data.DataColumn("BaseIva2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseIva2)
            Me.columnPorIVA2 = New Global.System.Data.DataColumn("PorIVA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorIVA2)
            Me.columnCuotaIVA2 = New Global.System.Data.DataColumn("CuotaIVA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuotaIVA2)
            Me.columnPorRecargoEquivalencia2 = New Global.System.Data.DataColumn("PorRecargoEquivalencia2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorRecargoEquivalencia2)
            Me.columnRecargoEquivalencia2 = New Global.System.Data.DataColumn("RecargoEquivalencia2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia2)
            Me.columnCodigoTransaccion3 = New Global.System.Data.DataColumn("CodigoTransaccion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTransaccion3)
            Me.columnCodigoIva3 = New Global.System.Data.DataColumn("CodigoIva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIva3)
            Me.columnBaseIva3 = New Global.System.Data.DataColumn("BaseIva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseIva3)
            Me.columnPorIVA3 = New Global.System.Data.DataColumn("PorIVA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorIVA3)
            Me.columnCuotaIva3 = New Global.System.Data.DataColumn("CuotaIva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuotaIva3)
            Me.columnPorRecargoEquivalencia3 = New Global.System.Data.DataColumn("PorRecargoEquivalencia3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorRecargoEquivalencia3)
            Me.columnRecargoEquivalencia3 = New Global.System.Data.DataColumn("RecargoEquivalencia3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia3)
            Me.columnCodigoTransaccion4 = New Global.System.Data.DataColumn("CodigoTransaccion4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTransaccion4)
            Me.columnCodigoIva4 = New Global.System.Data.DataColumn("CodigoIva4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIva4)
            Me.columnBaseIva4 = New Global.System.Data.DataColumn("BaseIva4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseIva4)
            Me.columnPorIVA4 = New Global.System.Data.DataColumn("PorIVA4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorIVA4)
            Me.columnCuotaIVa4 = New Global.System.Data.DataColumn("CuotaIVa4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuotaIVa4)
            Me.columnPorRecargoEquivalencia4 = New Global.System.Data.DataColumn("PorRecargoEquivalencia4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorRecargoEquivalencia4)
            Me.columnRecargoEquivalencia4 = New Global.System.Data.DataColumn("RecargoEquivalencia4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia4)
            Me.columnCodigoTransaccion5 = New Global.System.Data.DataColumn("CodigoTransaccion5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTransaccion5)
            Me.columnCodigoIva5 = New Global.System.Data.DataColumn("CodigoIva5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIva5)
            Me.columnBaseIva5 = New Global.System.Data.DataColumn("BaseIva5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseIva5)
            Me.columnPorIVA5 = New Global.System.Data.DataColumn("PorIVA5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorIVA5)
            Me.columnCuotaIva5 = New Global.System.Data.DataColumn("CuotaIva5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuotaIva5)
            Me.columnPorRecargoEquivalencia5 = New Global.System.Data.DataColumn("PorRecargoEquivalencia5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorRecargoEquivalencia5)
            Me.columnRecargoEquivalencia5 = New Global.System.Data.DataColumn("RecargoEquivalencia5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia5)
            ' Ordinals 64 to 71 hold the rectifying-invoice and original-invoice columns. LibreA1
            ' and LibreA2 take 72 and 73, and TipoCarteraIME takes 74.
            Me.columnClaseAbonoRectificativas = New Global.System.Data.DataColumn("ClaseAbonoRectificativas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaseAbonoRectificativas)
            Me.columnTipoRectificativa = New Global.System.Data.DataColumn("TipoRectificativa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRectificativa)
            Me.columnEjercicioFacturaOriginal = New Global.System.Data.DataColumn("EjercicioFacturaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjercicioFacturaOriginal)
            Me.columnSerieFacturaOriginal = New Global.System.Data.DataColumn("SerieFacturaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieFacturaOriginal)
            Me.columnNumeroFacturaOriginal = New Global.System.Data.DataColumn("NumeroFacturaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFacturaOriginal)
            Me.columnFechaFacturaOriginal = New Global.System.Data.DataColumn("FechaFacturaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFacturaOriginal)
            Me.columnBaseImponibleOriginal = New Global.System.Data.DataColumn("BaseImponibleOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImponibleOriginal)
            Me.columnCuotaIvaOriginal = New Global.System.Data.DataColumn("CuotaIvaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuotaIvaOriginal)
            Me.columnLibreA1 = New Global.System.Data.DataColumn("LibreA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibreA1)
            Me.columnLibreA2 = New Global.System.Data.DataColumn("LibreA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibreA2)
            Me.columnTipoCarteraIME = New Global.System.Data.DataColumn("TipoCarteraIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCarteraIME)
            ' The four ImporteVto and FechaVto pairs fill ordinals 75 to 82, with the amount
            ' before the date in each pair.
            Me.columnImporteVto1 = New Global.System.Data.DataColumn("ImporteVto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVto1)
            Me.columnFechaVto1 = New Global.System.Data.DataColumn("FechaVto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVto1)
            Me.columnImporteVto2 = New Global.System.Data.DataColumn("ImporteVto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVto2)
            Me.columnFechaVto2 = New Global.System.Data.DataColumn("FechaVto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVto2)
            Me.columnImporteVto3 = New Global.System.Data.DataColumn("ImporteVto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVto3)
            Me.columnFechaVto3 = New Global.System.Data.DataColumn("FechaVto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVto3)
            Me.columnImporteVto4 = New Global.System.Data.DataColumn("ImporteVto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVto4)
            Me.columnFechaVto4 = New Global.System.Data.DataColumn("FechaVto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVto4)
            ' SiglaNacion, CifDni and Nombre take ordinals 83 to 85.
            Me.columnSiglaNacion = New Global.System.Data.DataColumn("SiglaNacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiglaNacion)
            Me.columnCifDni = New Global.System.Data.DataColumn("CifDni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCifDni)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnNumeroFacturaInicial = New Global.System.Data.DataColumn("NumeroFacturaInicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFacturaInicial)
            Me.columnNumeroFacturaFinal = New Global.System.Data.DataColumn("NumeroFacturaFinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFacturaFinal)
        End Sub

        ''' <summary>
        ''' Creates a detached row with this table's columns through NewRowFromBuilder, so the cast
        ''' succeeds. The row is not in Rows until it is added, and each column holds DBNull.
        ''' Reading a string property such as CodigoEmpresa before assigning it therefore throws
        ''' StrongTypingException.
        ''' </summary>
        Public Function NewDtDiarioRow() As DtDiarioRow
            Return CType(Me.NewRow,DtDiarioRow)
        End Function

        ''' <summary>
        ''' The base table calls this whenever it materialises a row, both from NewRow and when rows
        ''' are loaded or imported. That is what makes each row of this table a DtDiarioRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDiarioRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base table create arrays of the typed row class, so the DataRow array returned
        ''' by Select can be cast to DtDiarioRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDiarioRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, so the plain RowChanged event fires before the typed
        ''' DtDiarioRowChanged. e.Action tells handlers whether the row was added, changed,
        ''' committed or rolled back.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDiarioRowChanged(Me, New DtDiarioRowChangeEvent(CType(e.Row,DtDiarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Follows the same order for the pre-change notice: base RowChanging handlers run before
        ''' DtDiarioRowChanging handlers. A typed property setter on a row already in the table,
        ''' used outside BeginEdit, arrives here with action Change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDiarioRowChanging(Me, New DtDiarioRowChangeEvent(CType(e.Row,DtDiarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion the row's current values are no longer readable. The typed properties
        ''' read the current version and would throw DeletedRowInaccessibleException, so handlers
        ''' must use DataRowVersion.Original.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDiarioRowDeleted(Me, New DtDiarioRowChangeEvent(CType(e.Row,DtDiarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, while its values can still be read through the
        ''' typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDiarioRowDeleting(Me, New DtDiarioRowChangeEvent(CType(e.Row,DtDiarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
        ''' without ever being in the Deleted state. A later adapter Update then has nothing to
        ''' delete in the database; the row's Delete method is the way when the removal must be sent
        ''' back.
        ''' </summary>
        Public Sub RemoveDtDiarioRow(ByVal row As DtDiarioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDiarioRow

        ''' <summary>
        ''' Only the table's row builder calls this. Caching the typed table lets each property
        ''' index with the typed column objects without casting Me.Table on every access.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDiario = CType(Me.Table,DtDiarioDataTable)
        End Sub

        ''' <summary>
        ''' Reads the current value through the column object. When the value is DBNull, the String
        ''' conversion throws InvalidCastException, which is rethrown as StrongTypingException with
        ''' the original as its inner exception, so callers must rule out DBNull first. The setter
        ''' writes through the same indexer and, on a row already in the table, raises the column
        ''' and row change events.
        ''' </summary>
        Public Property CodigoEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEmpresa' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoEmpresaColumn) = value
            End Set
        End Property

        Public Property Asiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.AsientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asiento' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.AsientoColumn) = value
            End Set
        End Property

        Public Property FechaAsiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaAsientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaAsiento' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaAsientoColumn) = value
            End Set
        End Property

        Public Property FechaOperacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaOperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaOperacion' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaOperacionColumn) = value
            End Set
        End Property

        Public Property Contrapartida() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ContrapartidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contrapartida' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ContrapartidaColumn) = value
            End Set
        End Property

        Public Property CodigoCanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoCanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCanal' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoCanalColumn) = value
            End Set
        End Property

        Public Property IdDelegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.IdDelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdDelegacion' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.IdDelegacionColumn) = value
            End Set
        End Property

        Public Property CodigoProyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoProyecto' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoProyectoColumn) = value
            End Set
        End Property

        Public Property CodigoDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoDepartamento' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoDepartamentoColumn) = value
            End Set
        End Property

        Public Property CodigoSeccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoSeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoSeccion' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoSeccionColumn) = value
            End Set
        End Property

        Public Property Comentario() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ComentarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario' in table 'DtDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ComentarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests Nombre for DBNull without converting it, so it cannot raise the
        ''' StrongTypingException a typed getter would. It returns True for a freshly created row
        ''' until Nombre is set.
        ''' </summary>
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDtDiario.NombreColumn)
        End Function
    End Class

    ''' <summary>
    ''' Immutable pair of row and action passed to the typed DtDiario row events. The table creates
    ''' a new instance for each notification, so a handler may keep it without its contents changing
    ''' later.
    ''' </summary>
    Public Class DtDiarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDiarioRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row reference as given, so handlers see the live row and any later changes
        ''' made to it.
        ''' </summary>
        Public Sub New(ByVal row As DtDiarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDiarioRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Mirrors e.Action from the base event: for example Add when a row joins the table, Change
        ''' for an edit, Delete for a deletion, and Commit after AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PlanContableDataTable

        ''' <summary>
        ''' Sets the table name before the columns are built, and that name must stay PlanContable
        ''' because the dataset's InitVars finds the table by it. InitClass runs between BeginInit
        ''' and EndInit so the columns are added as one initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlanContable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Applies the same copying rules as the DtDiarioDataTable counterpart: only settings that
        ''' differ from the source table's dataset are taken, and the source must be attached to a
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
        ''' The PlanContable accessors return this table's own column objects. CodigoEmpresa,
        ''' CodigoCuenta, Contrapartida, SiglaNacion, CifDni, CodigoTerritorio and CodigoRetencion
        ''' share names with DtDiario columns but are separate objects, so values must be compared
        ''' across the tables rather than column objects reused.
        ''' </summary>
        Public ReadOnly Property CodigoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEmpresa
            End Get
        End Property

        Public ReadOnly Property CodigoCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCuenta
            End Get
        End Property

        Public ReadOnly Property CuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta
            End Get
        End Property

        ''' <summary>
        ''' ClienteOProveedor and ClienteProveedor are two separate columns despite their nearly
        ''' identical names, so code must pick the one it means by its exact accessor.
        ''' </summary>
        Public ReadOnly Property ClienteOProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteOProveedor
            End Get
        End Property

        Public ReadOnly Property ClienteProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteProveedor
            End Get
        End Property

        Public ReadOnly Property SiglaNacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiglaNacion
            End Get
        End Property

        Public ReadOnly Property CifDniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCifDni
            End Get
        End Property

        Public ReadOnly Property CifEuropeoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCifEuropeo
            End Get
        End Property

        Public ReadOnly Property TipoDocumentoPersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumentoPersona
            End Get
        End Property

        Public ReadOnly Property CodigoTerritorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTerritorio
            End Get
        End Property

        Public ReadOnly Property DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilio
            End Get
        End Property

        Public ReadOnly Property CodigoPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostal
            End Get
        End Property

        Public ReadOnly Property MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipio
            End Get
        End Property

        Public ReadOnly Property CodigoProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProvincia
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property CodigoNacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoNacion
            End Get
        End Property

        Public ReadOnly Property NacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacion
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        ''' <summary>
        ''' This column is unnumbered, while DtDiario carries CodigoTransaccion1 to
        ''' CodigoTransaccion5. The same holds for CodigoIva below.
        ''' </summary>
        Public ReadOnly Property CodigoTransaccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTransaccion
            End Get
        End Property

        Public ReadOnly Property ContrapartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContrapartida
            End Get
        End Property

        Public ReadOnly Property CodigoIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIva
            End Get
        End Property

        Public ReadOnly Property CodigoRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoRetencion
            End Get
        End Property

        Public ReadOnly Property CodigoCondicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCondiciones
            End Get
        End Property

        Public ReadOnly Property FormaDePagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaDePago
            End Get
        End Property

        Public ReadOnly Property NumeroPlazosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroPlazos
            End Get
        End Property

        Public ReadOnly Property DiasPrimerPlazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasPrimerPlazo
            End Get
        End Property

        Public ReadOnly Property DiasEntrePlazosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasEntrePlazos
            End Get
        End Property

        Public ReadOnly Property DiasFijo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasFijo1
            End Get
        End Property

        Public ReadOnly Property DiasFijo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasFijo2
            End Get
        End Property

        Public ReadOnly Property CodigoBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBanco
            End Get
        End Property

        Public ReadOnly Property CodigoAgenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAgencia
            End Get
        End Property

        Public ReadOnly Property DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDC
            End Get
        End Property

        Public ReadOnly Property CCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCC
            End Get
        End Property

        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property

        Public ReadOnly Property ReferenciaMandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaMandato
            End Get
        End Property

        ''' <summary>
        ''' Uses the same counting rule as DtDiarioDataTable.Count: deleted rows still waiting for
        ''' AcceptChanges are included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast relies on each row of this table being a PlanContableRow. An index outside 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlanContableRow
            Get
                Return CType(Me.Rows(index),PlanContableRow)
            End Get
        End Property

        ''' <summary>
        ''' Declared with PlanContableRowChangeEventHandler, so handlers receive the row as a
        ''' PlanContableRow along with its DataRowAction.
        ''' </summary>
        Public Event PlanContableRowChanging As PlanContableRowChangeEventHandler
    End Class

    Partial Public Class PlanContableRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, set once in the constructor so each property can reach the typed
        ''' column objects directly.
        ''' </summary>
        Private tablePlanContable As PlanContableDataTable

        ''' <summary>
        ''' Casting Me.Table requires the owning table to be a PlanContableDataTable; any other
        ''' owner makes the constructor throw InvalidCastException.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanContable = CType(Me.Table,PlanContableDataTable)
        End Sub

        ''' <summary>
        ''' Getters follow the same rule as in DtDiarioRow: a DBNull value surfaces as
        ''' StrongTypingException naming the column and the PlanContable table, with the
        ''' InvalidCastException kept as its inner exception.
        ''' </summary>
        Public Property CodigoEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.CodigoEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEmpresa' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.CodigoEmpresaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cuenta and CodigoCuenta are separate columns; this property reads and writes Cuenta
        ''' only.
        ''' </summary>
        Public Property Cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.CuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.CuentaColumn) = value
            End Set
        End Property

        Public Property Domicilio() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Domicilio' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.DomicilioColumn) = value
            End Set
        End Property

        Public Property CodigoPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.CodigoPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPostal' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.CodigoPostalColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.TelefonoColumn) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.EmailColumn) = value
            End Set
        End Property

        Public Property Contrapartida() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.ContrapartidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contrapartida' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.ContrapartidaColumn) = value
            End Set
        End Property

        Public Property CodigoIva() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.CodigoIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoIva' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.CodigoIvaColumn) = value
            End Set
        End Property

        Public Property FormaDePago() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.FormaDePagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaDePago' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.FormaDePagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DC, CCC and IBAN are separate String columns, and setting one leaves the others
        ''' unchanged.
        ''' </summary>
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DC' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.DCColumn) = value
            End Set
        End Property

        Public Property CCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.CCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCC' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.CCCColumn) = value
            End Set
        End Property

        Public Property IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanContable.IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IBAN' in table 'PlanContable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanContable.IBANColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the row and action for PlanContable row events in the same immutable form as
    ''' DtDiarioRowChangeEvent.
    ''' </summary>
    Public Class PlanContableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlanContableRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps the row reference and action exactly as passed; neither can be changed after
        ''' construction.
        ''' </summary>
        Public Sub New(ByVal row As PlanContableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlanContableRow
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
