Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPresupuestosGestion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPresupuestosGestion
    Inherits Global.System.Data.DataSet

    Private tablePresupuestosVenta_Cabecera As PresupuestosVenta_CabeceraDataTable

    Private relationFK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera As Global.System.Data.DataRelation
    Private tablePresupuestosVenta_Lineas As PresupuestosVenta_LineasDataTable

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the base DataSet treats adding both tables
        ' and the relation as one initialization step. InitClass has to run between the two calls,
        ' and the constructor returns only after EndInit, so callers never see a half-built
        ' schema.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field instead of looking the table up by name, so it reflects whatever
    ''' InitClass or the last InitVars stored. The attributes hide it from the property browser and
    ''' tell the designer to serialize the table's contents rather than the reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PresupuestosVenta_Cabecera() As PresupuestosVenta_CabeceraDataTable
        Get
            Return Me.tablePresupuestosVenta_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Returns the lines table under the same caching rule as the header property. Its rows are
    ''' children of header rows through the relation keyed on Serie and Num_Presupuesto, which
    ''' InitClass builds after both tables exist.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PresupuestosVenta_Lineas() As PresupuestosVenta_LineasDataTable
        Get
            Return Me.tablePresupuestosVenta_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema, not the rows, through the base Clone. It then repairs the typed wiring of
    ''' the copy so its strongly typed properties point at the copy's own objects.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone builds a new instance of the runtime type, so for this class the cast to
        ' DsPresupuestosGestion holds. The tables and relation inside the copy are distinct
        ' objects from the source's.
        Dim cln As DsPresupuestosGestion = CType(MyBase.Clone,DsPresupuestosGestion)
        ' Rebinds the copy's private fields, by name, to the tables and relation in the copy's own
        ' collections. It also asks each table to rebind its column fields. Without this, the
        ' typed properties on the clone would not be guaranteed to return objects from its own
        ' Tables collection.
        cln.InitVars
        ' Copies the mode explicitly so the clone serializes its schema the same way as the
        ' source. For example, a source switched to ExcludeSchema gives a clone that also uses
        ' ExcludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(true): it rebinds the dataset-level fields and also asks each table
    ''' present to rebind its own fields. Clone relies on this full form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up each table and the relation by the exact names InitClass gives them, and stores
    ''' them in the private fields. Passing initTable False refreshes only the dataset-level fields
    ''' and skips each table's InitVars. If any name here stops matching InitClass, the matching
    ''' field silently becomes Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) returns Nothing when no table has that name, and CType of Nothing stays
        ' Nothing, which is why the null check follows. A table with that name that is not a
        ' PresupuestosVenta_CabeceraDataTable makes this cast throw InvalidCastException instead.
        Me.tablePresupuestosVenta_Cabecera = CType(MyBase.Tables("PresupuestosVenta_Cabecera"),PresupuestosVenta_CabeceraDataTable)
        If (initTable = true) Then
            ' Skipped when the table is absent, so a schema without it does not fail here. The
            ' field then stays Nothing, and the PresupuestosVenta_Cabecera property returns
            ' Nothing.
            If (Not (Me.tablePresupuestosVenta_Cabecera) Is Nothing) Then
                Me.tablePresupuestosVenta_Cabecera.InitVars
            End If
        End If
        ' Uses the same lookup, cast and null rule for the lines table. It does not depend on the
        ' header lookup, so one table can be bound while the other is Nothing.
        Me.tablePresupuestosVenta_Lineas = CType(MyBase.Tables("PresupuestosVenta_Lineas"),PresupuestosVenta_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePresupuestosVenta_Lineas) Is Nothing) Then
                Me.tablePresupuestosVenta_Lineas.InitVars
            End If
        End If
        ' Read after both tables, so the field matches whatever relation of that name the current
        ' Relations collection holds. When there is none, the field becomes Nothing.
        Me.relationFK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera = Me.Relations("FK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera")
    End Sub

    ''' <summary>
    ''' Builds the schema in a fixed order: dataset settings first, then both tables, then the
    ''' relation. A DataRelation can only be added once every table it spans belongs to this
    ''' DataSet, so moving the relation before the table additions would make Relations.Add throw.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace set the root element name, prefix and XML namespace
        ' used when the DataSet is written to or read from XML.
        Me.DataSetName = "DsPresupuestosGestion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPresupuestosGestion.xsd"
        ' With EnforceConstraints True, constraints held by the tables are checked as rows change.
        ' The relation built below adds no constraints of its own, so it has no effect on this
        ' check.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form of the DataSet carry its schema along with the
        ' data. Clone copies this setting, together with any later change to it, onto copies.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table comes from its parameterless constructor, which sets its TableName and runs
        ' its own InitClass. It is added to Tables before the relation is built, and the name it
        ' sets is the one InitVars looks up later.
        Me.tablePresupuestosVenta_Cabecera = New PresupuestosVenta_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePresupuestosVenta_Cabecera)
        Me.tablePresupuestosVenta_Lineas = New PresupuestosVenta_LineasDataTable()
        MyBase.Tables.Add(Me.tablePresupuestosVenta_Lineas)
        ' Pairs header (Serie, Num_Presupuesto) with lines (Serie, Num_Presupuesto) by position,
        ' so the paired columns must share a type: String with String, Decimal with Decimal, as
        ' the row properties read them. For example, a header with Serie "A" and Num_Presupuesto 7
        ' has as children every line with Serie "A" and Num_Presupuesto 7, whatever its Linea. A
        ' line with Serie "B" and 7 is not among them. The final False turns off
        ' createConstraints, so this relation adds no unique or foreign-key constraint and
        ' cascades nothing.
        Me.relationFK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera = New Global.System.Data.DataRelation("FK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera", New Global.System.Data.DataColumn() {Me.tablePresupuestosVenta_Cabecera.SerieColumn, Me.tablePresupuestosVenta_Cabecera.Num_PresupuestoColumn}, New Global.System.Data.DataColumn() {Me.tablePresupuestosVenta_Lineas.SerieColumn, Me.tablePresupuestosVenta_Lineas.Num_PresupuestoColumn}, false)
        ' Once added, the relation lets GetChildRows on a header row and GetParentRow on a line
        ' row resolve through it. Adding a second relation with the same name to this collection
        ' throws.
        Me.Relations.Add(Me.relationFK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for row events whose arguments are a
    ''' PresupuestosVenta_CabeceraRowChangeEvent, which gives the handler the typed header row and
    ''' the DataRowAction.
    ''' </summary>
    Public Delegate Sub PresupuestosVenta_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PresupuestosVenta_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the lines table, with the same shape, typed to
    ''' PresupuestosVenta_LineasRowChangeEvent.
    ''' </summary>
    Public Delegate Sub PresupuestosVenta_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PresupuestosVenta_LineasRowChangeEvent)

    Partial Public Class PresupuestosVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosVenta_CabeceraRow)

        ''' <summary>
        ''' Sets TableName before InitClass, so the table already carries the name that
        ''' DsPresupuestosGestion.InitVars looks up. BeginInit and EndInit bracket the table's own
        ''' setup as one initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PresupuestosVenta_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed table from an existing DataTable's settings. Name, prefix and minimum
        ''' capacity are always copied. CaseSensitive, Locale and Namespace are copied only when
        ''' they differ from the owning DataSet's values, so otherwise the new table keeps following
        ''' the DataSet. It runs no InitClass. The source table must belong to a DataSet, because
        ''' table.DataSet is dereferenced for each comparison.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' For example, a DataSet with CaseSensitive False holding a table set to True makes
            ' this branch copy True. When both are False, nothing is assigned and the new table
            ' inherits the setting once it is added to a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name. Two distinct
            ' CultureInfo objects for the same culture therefore count as equal, and no Locale is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' A table whose Namespace matches the DataSet's keeps an inherited namespace, so
            ' moving it to a DataSet with another namespace changes its XML namespace too. Only a
            ' differing namespace is pinned on the new table.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the column object, not a value. The row properties pass it to the DataRow
        ''' indexer, and InitClass of the DataSet uses it, with Num_PresupuestoColumn, as the parent
        ''' key of the relation.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Second part of the header key. The relation pairs it by position with the lines table's
        ''' Num_PresupuestoColumn, so both must keep the same data type or creating the relation
        ''' fails.
        ''' </summary>
        Public ReadOnly Property Num_PresupuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Presupuesto
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Fecha_PresupuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Presupuesto
            End Get
        End Property

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        ''' <summary>
        ''' First of five groups of six columns: Cod_Iva, Porcen_Iva, Porcen_Rec, Base, Impor_Iva
        ''' and Impor_Rec, repeated with suffixes 1 to 5. The groups differ only in the suffix, both
        ''' here and in the row class.
        ''' </summary>
        Public ReadOnly Property Cod_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva1
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec1
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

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
        ''' These four total columns, like the numbered groups, are only exposed here. Nothing in
        ''' these classes computes them from other columns, so their values are whatever was loaded
        ''' or written into the row.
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

        Public ReadOnly Property Total_PresupuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Presupuesto
            End Get
        End Property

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

        Public ReadOnly Property Notas_Presupuesto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Presupuesto1
            End Get
        End Property

        Public ReadOnly Property Notas_Presupuesto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Presupuesto2
            End Get
        End Property

        Public ReadOnly Property Notas_Presupuesto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Presupuesto3
            End Get
        End Property

        Public ReadOnly Property Notas_Presupuesto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Presupuesto4
            End Get
        End Property

        Public ReadOnly Property Notas_Presupuesto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Presupuesto5
            End Get
        End Property

        ''' <summary>
        ''' The client and delegation name, address, postal code, town and province columns are
        ''' stored on the header row itself. The row class reads each of them back as String.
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

        Public ReadOnly Property EMail_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Delegacion
            End Get
        End Property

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

        Public ReadOnly Property Num_BultosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bultos
            End Get
        End Property

        Public ReadOnly Property Total_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property Tarifa_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifa_Venta
            End Get
        End Property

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
        ''' These two columns are the only Boolean-typed properties of the header row. The remaining
        ''' columns are read as String, Decimal or Date.
        ''' </summary>
        Public ReadOnly Property Traspasado_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasado_Pedido
            End Get
        End Property

        Public ReadOnly Property Traspasado_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasado_Albaran
            End Get
        End Property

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
    End Class

    Partial Public Class PresupuestosVenta_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table captured once in the constructor. Every property reaches its column object
        ''' through it, so the table's column fields must already be set before any row reads or
        ''' writes.
        ''' </summary>
        Private tablePresupuestosVenta_Cabecera As PresupuestosVenta_CabeceraDataTable

        ''' <summary>
        ''' Rows come from a DataTable through a DataRowBuilder, and this constructor is Friend, so
        ''' only code in this assembly can call it. The cast throws InvalidCastException if the
        ''' row's table is not a PresupuestosVenta_CabeceraDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePresupuestosVenta_Cabecera = CType(Me.Table,PresupuestosVenta_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Every property of this class has one shape: the getter reads through the indexer with
        ''' the column object and converts the Object with CType, and the setter writes through the
        ''' same indexer. A getter needs a value in the field, because a DBNull cannot be converted
        ''' to String, Decimal, Date or Boolean and the read throws InvalidCastException.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.SerieColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer converts the value to the column's type and
                ' raises ColumnChanging and ColumnChanged. An attached Unchanged row becomes
                ' Modified, while a Detached row stays Detached.
                Me(Me.tablePresupuestosVenta_Cabecera.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Part of the key the relation matches on current values, so changing it relinks the
        ''' header. For example, moving Num_Presupuesto from 7 to 8 makes the lines with 8 its
        ''' children and leaves the lines with 7 without a parent, since no constraint cascades the
        ''' change.
        ''' </summary>
        Public Property Num_Presupuesto() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Num_PresupuestoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Num_PresupuestoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codes such as Codigo_Cliente, Representante and Forma_Pago are read as Decimal, so a
        ''' stored 12 comes back as 12D. The conversion accepts only values of a type that converts
        ''' to Decimal, and fails on DBNull.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Date, the Visual Basic name for DateTime, so the time part is kept. A stored
        ''' value carries both date and time unchanged.
        ''' </summary>
        Public Property Fecha_Presupuesto() As Date
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Fecha_PresupuestoColumn),Date)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Fecha_PresupuestoColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Forma_PagoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Forma_PagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The numbered groups repeat the same six properties for suffixes 1 to 5. Each is an
        ''' independent field, and nothing in this class keeps one group consistent with another or
        ''' with the totals.
        ''' </summary>
        Public Property Cod_Iva1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Iva1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Rec1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec1Column) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Base1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Base1Column) = value
            End Set
        End Property

        Public Property Impor_Iva1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva1Column) = value
            End Set
        End Property

        Public Property Impor_Rec1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec1Column) = value
            End Set
        End Property

        Public Property Cod_Iva2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Rec2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec2Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Base2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Base2Column) = value
            End Set
        End Property

        Public Property Impor_Iva2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva2Column) = value
            End Set
        End Property

        Public Property Impor_Rec2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec2Column) = value
            End Set
        End Property

        Public Property Cod_Iva3() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Rec3() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec3Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Base3Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Base3Column) = value
            End Set
        End Property

        Public Property Impor_Iva3() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva3Column) = value
            End Set
        End Property

        Public Property Impor_Rec3() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec3Column) = value
            End Set
        End Property

        Public Property Cod_Iva4() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Rec4() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec4Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Base4Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Base4Column) = value
            End Set
        End Property

        Public Property Impor_Iva4() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva4Column) = value
            End Set
        End Property

        Public Property Impor_Rec4() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec4Column) = value
            End Set
        End Property

        Public Property Cod_Iva5() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Cod_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Rec5() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Porcen_Rec5Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Base5Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Base5Column) = value
            End Set
        End Property

        Public Property Impor_Iva5() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Iva5Column) = value
            End Set
        End Property

        Public Property Impor_Rec5() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Impor_Rec5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The totals are plain stored Decimals. Setting Base1 through Base5 does not change
        ''' Total_Bases here, so code that edits a group must also write the totals itself if they
        ''' have to agree.
        ''' </summary>
        Public Property Total_Bases() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_BasesColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_BasesColumn) = value
            End Set
        End Property

        Public Property Total_Ivas() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_IvasColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_IvasColumn) = value
            End Set
        End Property

        Public Property Total_Rec() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_RecColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_RecColumn) = value
            End Set
        End Property

        Public Property Total_Presupuesto() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_PresupuestoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_PresupuestoColumn) = value
            End Set
        End Property

        Public Property Delegacion() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.DelegacionColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.DelegacionColumn) = value
            End Set
        End Property

        Public Property Agencia_Transporte() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Agencia_TransporteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Agencia_TransporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Notes are held as five separate String columns rather than one text. Each reads back
        ''' independently and fails on DBNull like the other getters.
        ''' </summary>
        Public Property Notas_Presupuesto1() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto1Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto1Column) = value
            End Set
        End Property

        Public Property Notas_Presupuesto2() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto2Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto2Column) = value
            End Set
        End Property

        Public Property Notas_Presupuesto3() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto3Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto3Column) = value
            End Set
        End Property

        Public Property Notas_Presupuesto4() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto4Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto4Column) = value
            End Set
        End Property

        Public Property Notas_Presupuesto5() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto5Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Notas_Presupuesto5Column) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion2_Cliente() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Direccion2_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Direccion2_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.CP_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property Provincia_Cliente() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Provincia_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Nombre_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Nombre_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion1_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Direccion1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion2_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Direccion2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        Public Property CP_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.CP_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.CP_DelegacionColumn) = value
            End Set
        End Property

        Public Property Poblacion_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Poblacion_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Poblacion_DelegacionColumn) = value
            End Set
        End Property

        Public Property Provincia_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Provincia_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Provincia_DelegacionColumn) = value
            End Set
        End Property

        Public Property EMail_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.EMail_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.EMail_DelegacionColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.ReferenciaColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.ReferenciaColumn) = value
            End Set
        End Property

        Public Property Forma_Envio() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Forma_EnvioColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Forma_EnvioColumn) = value
            End Set
        End Property

        Public Property Num_Bultos() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Num_BultosColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Num_BultosColumn) = value
            End Set
        End Property

        Public Property Total_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Tarifa_Venta() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Tarifa_VentaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Tarifa_VentaColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Telefono1Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Telefono2Column),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Telefono2Column) = value
            End Set
        End Property

        Public Property TelefonoMovil() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.TelefonoMovilColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.TelefonoMovilColumn) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.FaxColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.FaxColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.E_MailColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.E_MailColumn) = value
            End Set
        End Property

        Public Property Telefono1_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Telefono1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Telefono1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Telefono2_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Telefono2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Telefono2_DelegacionColumn) = value
            End Set
        End Property

        Public Property TelefonoMovil_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.TelefonoMovil_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.TelefonoMovil_DelegacionColumn) = value
            End Set
        End Property

        Public Property Fax_Delegacion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Fax_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Fax_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Boolean through CType on the stored Object. A DBNull in this field makes the
        ''' read throw, so it can be read only while the field holds True or False.
        ''' </summary>
        Public Property Traspasado_Pedido() As Boolean
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Traspasado_PedidoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Traspasado_PedidoColumn) = value
            End Set
        End Property

        Public Property Traspasado_Albaran() As Boolean
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Traspasado_AlbaranColumn),Boolean)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Traspasado_AlbaranColumn) = value
            End Set
        End Property

        Public Property Total_Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Total_Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Cabecera.Total_Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Cabecera.Total_Beneficio_PMCColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments pairing a typed header row with the DataRowAction that caused the event.
    ''' Both are fixed at construction and exposed read-only.
    ''' </summary>
    Public Class PresupuestosVenta_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Held by reference, not copied, so a handler that reads it sees the row's current state,
        ''' including changes made after the event was raised.
        ''' </summary>
        Private eventRow As PresupuestosVenta_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the arguments without checking them, so a row of Nothing is kept as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As PresupuestosVenta_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PresupuestosVenta_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells which change the event reports, for example Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PresupuestosVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosVenta_LineasRow)

        ''' <summary>
        ''' Mirrors the header table's constructor: TableName is set first, so
        ''' DsPresupuestosGestion.InitVars finds this table under "PresupuestosVenta_Lineas", and
        ''' then InitClass runs inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PresupuestosVenta_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings under the same rules as the header table's copy constructor: name,
        ''' prefix and capacity always; CaseSensitive, Locale and Namespace only when they differ
        ''' from the owning DataSet. It requires the source to belong to a DataSet.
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
        ''' Child side of the relation. The relation pairs it by position with the header's
        ''' SerieColumn, so the two columns must share a type.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Second child key column, paired with the header's Num_PresupuestoColumn. Together with
        ''' SerieColumn it decides which header a line belongs to.
        ''' </summary>
        Public ReadOnly Property Num_PresupuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Presupuesto
            End Get
        End Property

        ''' <summary>
        ''' Not part of the relation key, so any number of lines with the same Serie and
        ''' Num_Presupuesto, such as Linea 1, 2 and 3, all point to one header.
        ''' </summary>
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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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
        ''' Stored separately from Linea. Nothing in these classes ties the two, so reordering by
        ''' one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property PosicionVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionVisual
            End Get
        End Property

        Public ReadOnly Property Precio_Coste_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Coste_UPC
            End Get
        End Property

        Public ReadOnly Property Precio_Coste_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Coste_PMC
            End Get
        End Property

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
    End Class

    Partial Public Class PresupuestosVenta_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table captured in the constructor and used by every property to reach its column
        ''' objects, as in the header row class.
        ''' </summary>
        Private tablePresupuestosVenta_Lineas As PresupuestosVenta_LineasDataTable

        ''' <summary>
        ''' The cast throws InvalidCastException if the builder's table is not a
        ''' PresupuestosVenta_LineasDataTable. The constructor is Friend, so rows are normally
        ''' obtained from the table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePresupuestosVenta_Lineas = CType(Me.Table,PresupuestosVenta_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Same getter and setter shape as the header row: CType on the indexer value, write
        ''' through the indexer, and an InvalidCastException when reading a DBNull.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.SerieColumn),String)
            End Get
            Set
                ' Changing Serie or Num_Presupuesto on a line moves it to whichever header
                ' currently has the matching pair. If no header matches, GetParentRow returns
                ' Nothing, and because the relation has no constraint the write is accepted.
                Me(Me.tablePresupuestosVenta_Lineas.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Presupuesto() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Num_PresupuestoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Num_PresupuestoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Decimal like the other numeric columns of the line. A whole line number such as
        ''' 3 comes back as 3D.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Dto2Column) = value
            End Set
        End Property

        Public Property Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.TotalColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Porcen_IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Nombre_Representante() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Nombre_RepresentanteColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Porcen_RecargoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Property Importe_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Importe_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Importe_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Porcen_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Porcen_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Porcen_Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only Boolean-typed property of the line row. Like the header flags, it throws on
        ''' DBNull when read.
        ''' </summary>
        Public Property Punto_Verde_IncluidoEnPrecio() As Boolean
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Punto_Verde_IncluidoEnPrecioColumn),Boolean)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Punto_Verde_IncluidoEnPrecioColumn) = value
            End Set
        End Property

        Public Property PosicionVisual() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.PosicionVisualColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.PosicionVisualColumn) = value
            End Set
        End Property

        Public Property Precio_Coste_UPC() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Precio_Coste_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Precio_Coste_UPCColumn) = value
            End Set
        End Property

        Public Property Precio_Coste_PMC() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Precio_Coste_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Precio_Coste_PMCColumn) = value
            End Set
        End Property

        Public Property Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Beneficio_PMCColumn) = value
            End Set
        End Property

        Public Property Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Coste_PMC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Coste_PMC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Coste_PMC_UnitarioColumn) = value
            End Set
        End Property

        Public Property Coste_UPC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.Coste_UPC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.Coste_UPC_UnitarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same shape as the other properties: it reads and writes the column object
        ''' its property returns from the lines table.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tablePresupuestosVenta_Lineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tablePresupuestosVenta_Lineas.DescripcionColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for the lines table, pairing a typed line row with the DataRowAction. Both
    ''' are fixed in the constructor and only readable afterwards.
    ''' </summary>
    Public Class PresupuestosVenta_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the changed line row, not a copy. Handlers see its current values,
        ''' including any change made after the event was raised.
        ''' </summary>
        Private eventRow As PresupuestosVenta_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them, so a row of Nothing is kept as Nothing and
        ''' returned as such by Row.
        ''' </summary>
        Public Sub New(ByVal row As PresupuestosVenta_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PresupuestosVenta_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports which change raised the event, for example Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
