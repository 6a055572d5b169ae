Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPlantillaLineC that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPlantillaLineC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the set's single typed table. InitClass fills it when the set is built,
    ''' and InitVars re-reads it from MyBase.Tables, keeping the field in step with the collection.
    ''' </summary>
    Private tablePlantillaLineC As PlantillaLineCDataTable

    ''' <summary>
    ''' Builds an empty set. BeginInit and EndInit bracket InitClass so the schema is assembled as
    ''' one initialization step before the object is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' Must run between BeginInit and EndInit. It creates the table and adds it to Tables, and
        ' every later lookup by the name "PlantillaLineC" depends on that.
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from the property browser. Content visibility makes a designer serialize the table's
    ''' contents instead of treating the property as a reference to assign. There is no setter, so
    ''' callers cannot put a different table object behind this property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaLineC() As PlantillaLineCDataTable
        Get
            ' Returns the cached field instead of looking up MyBase.Tables by name on each call.
            ' That is why Clone and InitVars must keep the field pointing at the table the set
            ' really holds.
            Return Me.tablePlantillaLineC
        End Get
    End Property

    ''' <summary>
    ''' Produces a structure-only copy. The base DataSet.Clone copies the schema but no rows, so the
    ''' returned set carries an empty PlantillaLineC table with the same columns and settings.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates an instance of the runtime type, which is why this cast to
        ' DsPlantillaLineC succeeds. At this point the clone's cached table field has not yet been
        ' re-read from the clone's own Tables collection.
        Dim cln As DsPlantillaLineC = CType(MyBase.Clone,DsPlantillaLineC)
        ' Re-reads the clone's table and its column fields. Without this step the clone's
        ' PlantillaLineC property could return a table other than the one in its Tables
        ' collection, and its row properties would index the wrong column objects.
        cln.InitVars
        ' Copies the schema serialization choice so the clone writes its schema the same way the
        ' source set does when it is serialized.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), which refreshes both the set's table field and the table's own
    ''' column references. This is the form Clone calls.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds the typed field to whatever table named "PlantillaLineC" is in Tables now. With
    ''' initTable False, only the set-level field changes and the table's column references are left
    ''' as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The Tables indexer gives Nothing when no table has this name, and the test below handles
        ' that. A table with this name that is not a PlantillaLineCDataTable makes this cast throw
        ' InvalidCastException.
        Me.tablePlantillaLineC = CType(MyBase.Tables("PlantillaLineC"),PlantillaLineCDataTable)
        If (initTable = true) Then
            ' Skips the column refresh when the table is absent, which avoids a
            ' NullReferenceException. The field then stays Nothing, and the PlantillaLineC
            ' property returns Nothing.
            If (Not (Me.tablePlantillaLineC) Is Nothing) Then
                Me.tablePlantillaLineC.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's identity and schema options, then creates and registers its one table. The
    ''' constructor calls it once, inside BeginInit/EndInit.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace set the root element name and XML namespace the set
        ' uses in WriteXml and ReadXml. Changing any of them changes the XML it produces and
        ' expects to read back.
        Me.DataSetName = "DsPlantillaLineC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPlantillaLineC.xsd"
        ' With constraints enforced, a row change that breaks a constraint defined on the table
        ' throws when it is made instead of being deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of the set carry the full schema along with the data,
        ' so a receiver can rebuild the table's structure from the stream alone.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's default constructor names it "PlantillaLineC", the same literal InitVars
        ' looks up. Renaming one without the other leaves the cached field Nothing after a Clone.
        Me.tablePlantillaLineC = New PlantillaLineCDataTable()
        ' Registering the table in Tables makes it part of the set: it is cloned, serialized,
        ' merged and constraint-checked together with it.
        MyBase.Tables.Add(Me.tablePlantillaLineC)
    End Sub

    ''' <summary>
    ''' Signature shared by the table's row events. Handlers get a PlantillaLineCRowChangeEvent
    ''' whose Row is already typed as PlantillaLineCRow, together with the DataRowAction that was
    ''' under way.
    ''' </summary>
    Public Delegate Sub PlantillaLineCRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaLineCRowChangeEvent)

    Partial Public Class PlantillaLineCDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaLineCRow)

        ''' <summary>
        ''' Default constructor. TableName is set before InitClass so the table carries the name
        ''' "PlantillaLineC" from the start, matching the dataset's lookup in InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaLineC"
            ' BeginInit and EndInit wrap the table's own setup, so it is applied as a single
            ' initialization rather than step by step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, such as one read from a stream,
        ''' so a typed table can stand in for it. This constructor copies no columns and no rows.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so the source table must belong to a DataSet
            ' or this line throws NullReferenceException. CaseSensitive is set only when it
            ' differs from the owning set's value; otherwise the new table keeps following
            ' whichever set it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. A source table at "es-ES" inside a set at "en-US" gets
            ' its Locale copied, while equal names leave the new table following its set's Locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule: only a namespace that differs from the
            ' source set's is written explicitly onto the new table.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied
            ' unconditionally, whatever the owning set holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors return cached DataColumn objects. The row class indexes values by
        ''' these objects rather than by column name, which avoids a name lookup on every read and
        ''' write. If a cached column field were stale, the row properties would touch the wrong
        ''' column.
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

        ''' <summary>
        ''' The row class exposes this group of columns as Boolean flags, Date times, Decimal counts
        ''' and a next-send Date. The accessor itself carries no type, so read DataType on the
        ''' returned column to see what the table actually stores.
        ''' </summary>
        Public ReadOnly Property Es_envioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_envio
            End Get
        End Property

        Public ReadOnly Property ER_semanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnER_semanal
            End Get
        End Property

        Public ReadOnly Property ER_unicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnER_unico
            End Get
        End Property

        Public ReadOnly Property Hora_iniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_ini
            End Get
        End Property

        Public ReadOnly Property Hora_finColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_fin
            End Get
        End Property

        Public ReadOnly Property Recibir_dia_marcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibir_dia_marcado
            End Get
        End Property

        Public ReadOnly Property Num_dias_anterioresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_dias_anteriores
            End Get
        End Property

        Public ReadOnly Property IntervaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo
            End Get
        End Property

        Public ReadOnly Property Fecha_proximoEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_proximoEnvio
            End Get
        End Property

        Public ReadOnly Property PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPendiente
            End Get
        End Property

        ''' <summary>
        ''' Start of a long run of columns that the row class exposes as Boolean values. They share
        ''' no grouping object: each has its own accessor and its own cached column field.
        ''' </summary>
        Public ReadOnly Property DG_ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_iva
            End Get
        End Property

        Public ReadOnly Property DG_formas_pagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_formas_pago
            End Get
        End Property

        Public ReadOnly Property DG_poblacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_poblaciones
            End Get
        End Property

        Public ReadOnly Property DG_salonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_salones
            End Get
        End Property

        Public ReadOnly Property DG_clientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_clientes
            End Get
        End Property

        Public ReadOnly Property DG_callesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_calles
            End Get
        End Property

        Public ReadOnly Property DP_empleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDP_empleados
            End Get
        End Property

        Public ReadOnly Property DP_turnosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDP_turnos
            End Get
        End Property

        ''' <summary>
        ''' DA_art_modColumn, the second column in this DA_art_ run, backs the one row property of
        ''' the run typed as Integer rather than Boolean. The column accessors look the same
        ''' whatever type the row class gives the value.
        ''' </summary>
        Public ReadOnly Property DA_art_generalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_generales
            End Get
        End Property

        Public ReadOnly Property DA_art_modColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_mod
            End Get
        End Property

        Public ReadOnly Property DA_art_alterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_alter
            End Get
        End Property

        Public ReadOnly Property DA_art_coefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_coef
            End Get
        End Property

        Public ReadOnly Property DA_art_escandallosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_escandallos
            End Get
        End Property

        Public ReadOnly Property DA_art_preciospactadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_preciospactados
            End Get
        End Property

        Public ReadOnly Property DA_art_stockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_stock
            End Get
        End Property

        Public ReadOnly Property DA_art_tarifasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_tarifas
            End Get
        End Property

        Public ReadOnly Property DA_departamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_departamentos
            End Get
        End Property

        Public ReadOnly Property DA_perfiles_termColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_perfiles_term
            End Get
        End Property

        Public ReadOnly Property DA_comentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_comentarios
            End Get
        End Property

        Public ReadOnly Property DA_perfiles_comColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_perfiles_com
            End Get
        End Property

        Public ReadOnly Property DA_menusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_menus
            End Get
        End Property

        Public ReadOnly Property DA_fastfoodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_fastfoods
            End Get
        End Property

        Public ReadOnly Property DA_MaxipantallasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Maxipantallas
            End Get
        End Property

        Public ReadOnly Property DS_familiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDS_familias
            End Get
        End Property

        Public ReadOnly Property DS_ProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDS_Proveedores
            End Get
        End Property

        Public ReadOnly Property CT_tecladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT_teclado
            End Get
        End Property

        Public ReadOnly Property DGes_AgenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Agencias
            End Get
        End Property

        Public ReadOnly Property DGes_MarcasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Marcas
            End Get
        End Property

        Public ReadOnly Property DGes_MediosCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_MediosCobro
            End Get
        End Property

        Public ReadOnly Property DGes_RepresentantesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Representantes
            End Get
        End Property

        Public ReadOnly Property DGes_SeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Series
            End Get
        End Property

        Public ReadOnly Property DGes_TarifasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Tarifas
            End Get
        End Property

        Public ReadOnly Property DGes_Tipos_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Tipos_Articulos
            End Get
        End Property

        Public ReadOnly Property DGes_Tipos_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Tipos_Clientes
            End Get
        End Property

        Public ReadOnly Property DGes_Tipos_RemesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Tipos_Remesas
            End Get
        End Property

        Public ReadOnly Property DGes_ZonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Zonas
            End Get
        End Property

        Public ReadOnly Property DGes_Zonas_FacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGes_Zonas_Facturacion
            End Get
        End Property

        ''' <summary>
        ''' D1Column to D31Column are thirty-one consecutive numbered accessors. Each returns its
        ''' own column field, and the row class gives each one its own Boolean property.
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

        Public ReadOnly Property D4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD4
            End Get
        End Property

        Public ReadOnly Property D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD5
            End Get
        End Property

        Public ReadOnly Property D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD6
            End Get
        End Property

        Public ReadOnly Property D7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7
            End Get
        End Property

        Public ReadOnly Property D8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD8
            End Get
        End Property

        Public ReadOnly Property D9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD9
            End Get
        End Property

        Public ReadOnly Property D10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD10
            End Get
        End Property

        Public ReadOnly Property D11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD11
            End Get
        End Property

        Public ReadOnly Property D12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD12
            End Get
        End Property

        Public ReadOnly Property D13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD13
            End Get
        End Property

        Public ReadOnly Property D14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD14
            End Get
        End Property

        Public ReadOnly Property D15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD15
            End Get
        End Property

        Public ReadOnly Property D16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD16
            End Get
        End Property

        Public ReadOnly Property D17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD17
            End Get
        End Property

        Public ReadOnly Property D18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD18
            End Get
        End Property

        Public ReadOnly Property D19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD19
            End Get
        End Property

        Public ReadOnly Property D20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD20
            End Get
        End Property

        Public ReadOnly Property D21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD21
            End Get
        End Property

        Public ReadOnly Property D22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD22
            End Get
        End Property

        Public ReadOnly Property D23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD23
            End Get
        End Property

        Public ReadOnly Property D24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD24
            End Get
        End Property

        Public ReadOnly Property D25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD25
            End Get
        End Property

        Public ReadOnly Property D26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD26
            End Get
        End Property

        Public ReadOnly Property D27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD27
            End Get
        End Property

        Public ReadOnly Property D28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD28
            End Get
        End Property

        Public ReadOnly Property D29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD29
            End Get
        End Property

        Public ReadOnly Property D30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD30
            End Get
        End Property

        Public ReadOnly Property D31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD31
            End Get
        End Property

        ''' <summary>
        ''' From here the accessors continue past the numbered run with further columns. The row
        ''' class also exposes these as Boolean properties.
        ''' </summary>
        Public ReadOnly Property Perfiles_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfiles_Auto
            End Get
        End Property

        Public ReadOnly Property DA_perfiles_modColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_perfiles_mod
            End Get
        End Property

        Public ReadOnly Property DP_RelacionesPublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDP_RelacionesPublicas
            End Get
        End Property

        Public ReadOnly Property DG_PlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_Planning
            End Get
        End Property

        Public ReadOnly Property DG_FichaSaludColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_FichaSalud
            End Get
        End Property

        Public ReadOnly Property DA_BonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Bonos
            End Get
        End Property

        Public ReadOnly Property DA_TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Tratamientos
            End Get
        End Property

        Public ReadOnly Property Plantilla_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlantilla_TyC
            End Get
        End Property

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property Plantilla_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlantilla_Pedidos
            End Get
        End Property

        Public ReadOnly Property DG_Idiomas_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_Idiomas_Documento
            End Get
        End Property

        Public ReadOnly Property DA_SugerenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Sugerencias
            End Get
        End Property

        Public ReadOnly Property DA_Idiomas_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Idiomas_Articulos
            End Get
        End Property

        Public ReadOnly Property DA_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Packs
            End Get
        End Property

        Public ReadOnly Property DA_ArticulosCartaElectronicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_ArticulosCartaElectronica
            End Get
        End Property

        Public ReadOnly Property DA_PerfilesSuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_PerfilesSuplementos
            End Get
        End Property

        Public ReadOnly Property DG_AlergenosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG_Alergenos
            End Get
        End Property

        ''' <summary>
        ''' RecCompras through RecVentasTPV form a run of ten accessors whose names share the Rec
        ''' prefix. Each backs a Boolean property on the row.
        ''' </summary>
        Public ReadOnly Property RecComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCompras
            End Get
        End Property

        Public ReadOnly Property RecPedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecPedidos
            End Get
        End Property

        Public ReadOnly Property RecControlPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecControlP
            End Get
        End Property

        Public ReadOnly Property RecComStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecComStock
            End Get
        End Property

        Public ReadOnly Property RecRegularizacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecRegularizaciones
            End Get
        End Property

        Public ReadOnly Property RecTraspasosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecTraspasos
            End Get
        End Property

        Public ReadOnly Property RecPedidosCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecPedidosCompra
            End Get
        End Property

        Public ReadOnly Property RecFacturasCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecFacturasCompra
            End Get
        End Property

        Public ReadOnly Property RecFabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecFabricacion
            End Get
        End Property

        Public ReadOnly Property RecVentasTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecVentasTPV
            End Get
        End Property

        Public ReadOnly Property DA_art_alergenosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_art_alergenos
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so rows marked Deleted but not yet removed by AcceptChanges are
        ''' counted too. It is hidden from the property browser.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(i) returns the row at zero-based position i in Rows. For example,
        ''' with Count 3, table(2) is the last row and table(3) throws IndexOutOfRangeException. The
        ''' cast assumes the stored row is a PlantillaLineCRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaLineCRow
            Get
                Return CType(Me.Rows(index),PlantillaLineCRow)
            End Get
        End Property

        ''' <summary>
        ''' Declared with the typed delegate, so handlers of these row events receive arguments
        ''' whose Row needs no cast.
        ''' </summary>
        Public Event PlantillaLineCRowChanging As PlantillaLineCRowChangeEventHandler

        Public Event PlantillaLineCRowChanged As PlantillaLineCRowChangeEventHandler

        Public Event PlantillaLineCRowDeleting As PlantillaLineCRowChangeEventHandler
    End Class

    Partial Public Class PlantillaLineCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed table is captured once in the constructor, so every property reaches its
        ''' column object through it without recasting Me.Table.
        ''' </summary>
        Private tablePlantillaLineC As PlantillaLineCDataTable

        ''' <summary>
        ''' Rows are built by the DataTable machinery through a DataRowBuilder, which is why this
        ''' constructor is Friend. Callers create rows with the table's NewRow, cast the result,
        ''' fill it in and add it to Rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the row is being built for a table that is
            ' not a PlantillaLineCDataTable. Every property below depends on this field.
            Me.tablePlantillaLineC = CType(Me.Table,PlantillaLineCDataTable)
        End Sub

        ''' <summary>
        ''' The getter converts the stored object with CType, so a DBNull value throws
        ''' InvalidCastException; test IsNull(table.CodigoColumn) first when the value may be
        ''' missing. On a row in Deleted state the read throws DeletedRowInaccessibleException,
        ''' because no current version exists.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tablePlantillaLineC.CodigoColumn),Decimal)
            End Get
            Set
                ' Assignment goes through the DataRow indexer. That indexer raises the table's
                ' ColumnChanging and ColumnChanged events and, outside BeginEdit, commits as a row
                ' change of its own. A value the column's DataType cannot hold throws
                ' ArgumentException.
                Me(Me.tablePlantillaLineC.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A string column can hold DBNull as well. CType from DBNull to String throws
        ''' InvalidCastException instead of returning Nothing, so a row without a description fails
        ''' on read.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tablePlantillaLineC.DescripcionColumn),String)
            End Get
            Set
                ' If the column has a MaxLength limit, a longer string is rejected here with
                ' ArgumentException, and the row keeps its previous value.
                Me(Me.tablePlantillaLineC.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' With Option Strict Off the conversion is late-bound. If the column's DataType were
        ''' numeric, a stored 0 would read as False and any other number as True, following Visual
        ''' Basic conversion rules.
        ''' </summary>
        Public Property Es_envio() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.Es_envioColumn),Boolean)
            End Get
            Set
                ' Between BeginEdit and EndEdit this assignment goes into the row's Proposed
                ' version, and the getter returns that proposed value until EndEdit commits it or
                ' CancelEdit throws it away.
                Me(Me.tablePlantillaLineC.Es_envioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ER_semanal and ER_unico are two independent Boolean columns. Nothing in this class keeps
        ''' them exclusive, so a row can hold both True or both False, and code choosing between
        ''' them must decide what such a row means.
        ''' </summary>
        Public Property ER_semanal() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.ER_semanalColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.ER_semanalColumn) = value
            End Set
        End Property

        Public Property ER_unico() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.ER_unicoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.ER_unicoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a full date and time, so the getter returns whatever date part was stored along
        ''' with the time of day. Compare only the TimeOfDay part if the date part should not
        ''' matter.
        ''' </summary>
        Public Property Hora_ini() As Date
            Get
                Return CType(Me(Me.tablePlantillaLineC.Hora_iniColumn),Date)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Hora_iniColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks Hora_fin against Hora_ini. A row can store an end earlier than its
        ''' start, and any ordering rule is left to the calling code.
        ''' </summary>
        Public Property Hora_fin() As Date
            Get
                Return CType(Me(Me.tablePlantillaLineC.Hora_finColumn),Date)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Hora_finColumn) = value
            End Set
        End Property

        Public Property Recibir_dia_marcado() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.Recibir_dia_marcadoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Recibir_dia_marcadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal property accepts fractional and negative values, for example 2.5 or -1.
        ''' Whether such a value survives depends on the column's DataType, and the indexer throws
        ''' ArgumentException if it cannot be stored.
        ''' </summary>
        Public Property Num_dias_anteriores() As Decimal
            Get
                Return CType(Me(Me.tablePlantillaLineC.Num_dias_anterioresColumn),Decimal)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Num_dias_anterioresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like Num_dias_anteriores, Intervalo is exposed as Decimal without any range check here.
        ''' A zero or negative value passes through this setter unchanged.
        ''' </summary>
        Public Property Intervalo() As Decimal
            Get
                Return CType(Me(Me.tablePlantillaLineC.IntervaloColumn),Decimal)
            End Get
            Set
                Me(Me.tablePlantillaLineC.IntervaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A next-send date that was never filled in reads as DBNull and throws on this getter.
        ''' Callers that schedule from it should test IsNull on the column first.
        ''' </summary>
        Public Property Fecha_proximoEnvio() As Date
            Get
                Return CType(Me(Me.tablePlantillaLineC.Fecha_proximoEnvioColumn),Date)
            End Get
            Set
                ' After AcceptChanges this value becomes the row's Original version; RejectChanges
                ' before that point restores whatever was stored previously.
                Me(Me.tablePlantillaLineC.Fecha_proximoEnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Pendiente is a plain Boolean column with no link in this class to Fecha_proximoEnvio.
        ''' Setting one does not change the other.
        ''' </summary>
        Public Property Pendiente() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.PendienteColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.PendienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DG_iva begins a run of Boolean flags with the DG_ prefix. Each reads and writes its own
        ''' column independently, and a DBNull in any of them throws on read.
        ''' </summary>
        Public Property DG_iva() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_ivaColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_ivaColumn) = value
            End Set
        End Property

        Public Property DG_formas_pago() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_formas_pagoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_formas_pagoColumn) = value
            End Set
        End Property

        Public Property DG_poblaciones() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_poblacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_poblacionesColumn) = value
            End Set
        End Property

        Public Property DG_salones() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_salonesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_salonesColumn) = value
            End Set
        End Property

        Public Property DG_clientes() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_clientesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_clientesColumn) = value
            End Set
        End Property

        Public Property DG_calles() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_callesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_callesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The DP_ properties follow the same pattern: a CType read that throws on DBNull, and an
        ''' indexer write that raises the column-change events.
        ''' </summary>
        Public Property DP_empleados() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DP_empleadosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DP_empleadosColumn) = value
            End Set
        End Property

        Public Property DP_turnos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DP_turnosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DP_turnosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DA_art_generales opens the DA_art_ run, in which every property but DA_art_mod is
        ''' Boolean.
        ''' </summary>
        Public Property DA_art_generales() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_generalesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_generalesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike its Boolean neighbours, DA_art_mod is an Integer. Any Integer can be stored, so
        ''' code that treats it as an on/off value must decide what values other than 0 and 1 mean.
        ''' </summary>
        Public Property DA_art_mod() As Integer
            Get
                ' CType from a DBNull value throws InvalidCastException here as well, rather than
                ' yielding 0.
                Return CType(Me(Me.tablePlantillaLineC.DA_art_modColumn),Integer)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_modColumn) = value
            End Set
        End Property

        Public Property DA_art_alter() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_alterColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_alterColumn) = value
            End Set
        End Property

        Public Property DA_art_coef() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_coefColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_coefColumn) = value
            End Set
        End Property

        Public Property DA_art_escandallos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_escandallosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_escandallosColumn) = value
            End Set
        End Property

        Public Property DA_art_preciospactados() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_preciospactadosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_preciospactadosColumn) = value
            End Set
        End Property

        Public Property DA_art_stock() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_stockColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_stockColumn) = value
            End Set
        End Property

        Public Property DA_art_tarifas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_tarifasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_tarifasColumn) = value
            End Set
        End Property

        Public Property DA_departamentos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_departamentosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_departamentosColumn) = value
            End Set
        End Property

        Public Property DA_perfiles_term() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_perfiles_termColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_perfiles_termColumn) = value
            End Set
        End Property

        Public Property DA_comentarios() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_comentariosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_comentariosColumn) = value
            End Set
        End Property

        Public Property DA_perfiles_com() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_perfiles_comColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_perfiles_comColumn) = value
            End Set
        End Property

        Public Property DA_menus() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_menusColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_menusColumn) = value
            End Set
        End Property

        Public Property DA_fastfoods() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_fastfoodsColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_fastfoodsColumn) = value
            End Set
        End Property

        Public Property DA_Maxipantallas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_MaxipantallasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_MaxipantallasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DS_familias and DS_Proveedores form a separate DS_ pair of Boolean properties with the
        ''' same read and write behaviour as the flags above.
        ''' </summary>
        Public Property DS_familias() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DS_familiasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DS_familiasColumn) = value
            End Set
        End Property

        Public Property DS_Proveedores() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DS_ProveedoresColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DS_ProveedoresColumn) = value
            End Set
        End Property

        Public Property CT_teclado() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.CT_tecladoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.CT_tecladoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DGes_Agencias begins the DGes_ run of Boolean properties, which ends with
        ''' DGes_Zonas_Facturacion.
        ''' </summary>
        Public Property DGes_Agencias() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_AgenciasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_AgenciasColumn) = value
            End Set
        End Property

        Public Property DGes_Marcas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_MarcasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_MarcasColumn) = value
            End Set
        End Property

        Public Property DGes_MediosCobro() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_MediosCobroColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_MediosCobroColumn) = value
            End Set
        End Property

        Public Property DGes_Representantes() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_RepresentantesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_RepresentantesColumn) = value
            End Set
        End Property

        Public Property DGes_Series() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_SeriesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_SeriesColumn) = value
            End Set
        End Property

        Public Property DGes_Tarifas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_TarifasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_TarifasColumn) = value
            End Set
        End Property

        Public Property DGes_Tipos_Articulos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_Tipos_ArticulosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_Tipos_ArticulosColumn) = value
            End Set
        End Property

        Public Property DGes_Tipos_Clientes() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_Tipos_ClientesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_Tipos_ClientesColumn) = value
            End Set
        End Property

        Public Property DGes_Tipos_Remesas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_Tipos_RemesasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_Tipos_RemesasColumn) = value
            End Set
        End Property

        Public Property DGes_Zonas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_ZonasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_ZonasColumn) = value
            End Set
        End Property

        Public Property DGes_Zonas_Facturacion() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DGes_Zonas_FacturacionColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DGes_Zonas_FacturacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1 to D31 are thirty-one independent Boolean properties, and a row may hold any
        ''' combination of them. No accessor takes the number, so code working from a number n can
        ''' select by name: CallByName(row, "D" &amp; n, CallType.Get) reads D7 when n is 7.
        ''' </summary>
        Public Property D1() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D1Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D2Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D3Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D3Column) = value
            End Set
        End Property

        Public Property D4() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D4Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D4Column) = value
            End Set
        End Property

        Public Property D5() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D5Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D5Column) = value
            End Set
        End Property

        Public Property D6() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D6Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D6Column) = value
            End Set
        End Property

        Public Property D7() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D7Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D7Column) = value
            End Set
        End Property

        Public Property D8() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D8Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D8Column) = value
            End Set
        End Property

        Public Property D9() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D9Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D9Column) = value
            End Set
        End Property

        Public Property D10() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D10Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D10Column) = value
            End Set
        End Property

        Public Property D11() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D11Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D11Column) = value
            End Set
        End Property

        Public Property D12() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D12Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D12Column) = value
            End Set
        End Property

        Public Property D13() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D13Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D13Column) = value
            End Set
        End Property

        Public Property D14() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D14Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D14Column) = value
            End Set
        End Property

        Public Property D15() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D15Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D15Column) = value
            End Set
        End Property

        Public Property D16() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D16Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D16Column) = value
            End Set
        End Property

        Public Property D17() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D17Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D17Column) = value
            End Set
        End Property

        Public Property D18() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D18Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D18Column) = value
            End Set
        End Property

        Public Property D19() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D19Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D19Column) = value
            End Set
        End Property

        Public Property D20() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D20Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D20Column) = value
            End Set
        End Property

        Public Property D21() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D21Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D21Column) = value
            End Set
        End Property

        Public Property D22() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D22Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D22Column) = value
            End Set
        End Property

        Public Property D23() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D23Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D23Column) = value
            End Set
        End Property

        Public Property D24() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D24Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D24Column) = value
            End Set
        End Property

        Public Property D25() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D25Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D25Column) = value
            End Set
        End Property

        Public Property D26() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D26Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D26Column) = value
            End Set
        End Property

        Public Property D27() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D27Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D27Column) = value
            End Set
        End Property

        Public Property D28() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D28Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D28Column) = value
            End Set
        End Property

        Public Property D29() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D29Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D29Column) = value
            End Set
        End Property

        Public Property D30() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D30Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D30Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D31 is the last of the numbered run. A number outside 1 to 31 has no matching property,
        ''' and a name built from it makes CallByName throw.
        ''' </summary>
        Public Property D31() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.D31Column),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.D31Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Perfiles_Auto and the properties after it return to named flags. They behave like the
        ''' others: DBNull throws on read, and writes raise column events.
        ''' </summary>
        Public Property Perfiles_Auto() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.Perfiles_AutoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Perfiles_AutoColumn) = value
            End Set
        End Property

        Public Property DA_perfiles_mod() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_perfiles_modColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_perfiles_modColumn) = value
            End Set
        End Property

        Public Property DP_RelacionesPublicas() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DP_RelacionesPublicasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DP_RelacionesPublicasColumn) = value
            End Set
        End Property

        Public Property DG_Planning() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_PlanningColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_PlanningColumn) = value
            End Set
        End Property

        Public Property DG_FichaSalud() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_FichaSaludColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_FichaSaludColumn) = value
            End Set
        End Property

        Public Property DA_Bonos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_BonosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_BonosColumn) = value
            End Set
        End Property

        Public Property DA_Tratamientos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_TratamientosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_TratamientosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Plantilla_TyC, Temporada and Plantilla_Pedidos are ordinary Boolean columns here.
        ''' Nothing in this class ties them to one another or to the other flags.
        ''' </summary>
        Public Property Plantilla_TyC() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.Plantilla_TyCColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Plantilla_TyCColumn) = value
            End Set
        End Property

        Public Property Temporada() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.TemporadaColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.TemporadaColumn) = value
            End Set
        End Property

        Public Property Plantilla_Pedidos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.Plantilla_PedidosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.Plantilla_PedidosColumn) = value
            End Set
        End Property

        Public Property DG_Idiomas_Documento() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_Idiomas_DocumentoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_Idiomas_DocumentoColumn) = value
            End Set
        End Property

        Public Property DA_Sugerencias() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_SugerenciasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_SugerenciasColumn) = value
            End Set
        End Property

        Public Property DA_Idiomas_Articulos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_Idiomas_ArticulosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_Idiomas_ArticulosColumn) = value
            End Set
        End Property

        Public Property DA_Packs() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_PacksColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_PacksColumn) = value
            End Set
        End Property

        Public Property DA_ArticulosCartaElectronica() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_ArticulosCartaElectronicaColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_ArticulosCartaElectronicaColumn) = value
            End Set
        End Property

        Public Property DA_PerfilesSuplementos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_PerfilesSuplementosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_PerfilesSuplementosColumn) = value
            End Set
        End Property

        Public Property DG_Alergenos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DG_AlergenosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DG_AlergenosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RecCompras begins the Rec run of ten Boolean properties, ending with RecVentasTPV. Each
        ''' one writes only its own column.
        ''' </summary>
        Public Property RecCompras() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecComprasColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecComprasColumn) = value
            End Set
        End Property

        Public Property RecPedidos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecPedidosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecPedidosColumn) = value
            End Set
        End Property

        Public Property RecControlP() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecControlPColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecControlPColumn) = value
            End Set
        End Property

        Public Property RecComStock() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecComStockColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecComStockColumn) = value
            End Set
        End Property

        Public Property RecRegularizaciones() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecRegularizacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecRegularizacionesColumn) = value
            End Set
        End Property

        Public Property RecTraspasos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecTraspasosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecTraspasosColumn) = value
            End Set
        End Property

        Public Property RecPedidosCompra() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecPedidosCompraColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecPedidosCompraColumn) = value
            End Set
        End Property

        Public Property RecFacturasCompra() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecFacturasCompraColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecFacturasCompraColumn) = value
            End Set
        End Property

        Public Property RecFabricacion() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecFabricacionColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecFabricacionColumn) = value
            End Set
        End Property

        Public Property RecVentasTPV() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.RecVentasTPVColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.RecVentasTPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DA_art_alergenos belongs with the DA_art_ names but is declared last. It is a Boolean
        ''' like the rest of that run except DA_art_mod.
        ''' </summary>
        Public Property DA_art_alergenos() As Boolean
            Get
                Return CType(Me(Me.tablePlantillaLineC.DA_art_alergenosColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlantillaLineC.DA_art_alergenosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for the row events: an immutable pair of the typed row and the
    ''' DataRowAction, both fixed when the object is constructed.
    ''' </summary>
    Public Class PlantillaLineCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PlantillaLineCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given, without checking row for Nothing. An instance built with
        ''' Nothing reports Nothing from Row.
        ''' </summary>
        Public Sub New(ByVal row As PlantillaLineCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row, typed as PlantillaLineCRow, so handlers need no cast.
        ''' </summary>
        Public ReadOnly Property Row() As PlantillaLineCRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction passed to the constructor, for example Add, Change or Delete,
        ''' which tells the handler what happened to the row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
