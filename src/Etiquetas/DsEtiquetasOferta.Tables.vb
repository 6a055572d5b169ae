Option Strict Off
Option Explicit On

'Members of the typed DataSet DsEtiquetasOferta that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsEtiquetasOferta
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the single table this DataSet holds. InitClass sets it for a new instance
    ''' and InitVars resets it after a Clone. It must refer to the same object that sits in
    ''' MyBase.Tables under the name "EtiquetasOferta", or the typed accessor and the untyped
    ''' collection would disagree.
    ''' </summary>
    Private tableEtiquetasOferta As EtiquetasOfertaDataTable

    ''' <summary>
    ''' Builds an empty DataSet with its one table already in place. InitClass runs between
    ''' BeginInit and EndInit, so its schema setup (name, namespace, constraint flag, table
    ''' creation) is handled by the ISupportInitialize contract as a single initialization batch.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed access to the one table. Browsable(false) hides it from property grids.
    ''' DesignerSerializationVisibility.Content makes a designer serialize the table's contents
    ''' rather than the reference. It returns Nothing only when InitVars found no table by that
    ''' name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtiquetasOferta() As EtiquetasOfertaDataTable
        Get
            Return Me.tableEtiquetasOferta
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but none of the rows. The result is cast back to
    ''' DsEtiquetasOferta, and the cast holds because the base creates an instance of the runtime
    ''' type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsEtiquetasOferta = CType(MyBase.Clone,DsEtiquetasOferta)
        ' Rebinds the clone's typed table field and, through InitVars(true), the column fields.
        ' Without it they need not point at the table that actually sits in the clone's Tables
        ' collection.
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way as this instance,
        ' whatever the clone's own construction set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that always asks for the table's column fields to be rebound as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-resolves the typed table field from the Tables collection by name. When initTable is True
    ''' it also has the table rebind its column fields. Passing False refreshes only the
    ''' DataSet-level field and leaves column fields as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by the exact name "EtiquetasOferta". If the collection holds no such table
        ' the indexer yields Nothing, and the field becomes Nothing rather than throwing here.
        Me.tableEtiquetasOferta = CType(MyBase.Tables("EtiquetasOferta"),EtiquetasOfertaDataTable)
        If (initTable = true) Then
            ' Guards the Nothing case from the lookup above. With no matching table there are no
            ' column fields to rebind, and calling InitVars on Nothing would throw.
            If (Not (Me.tableEtiquetasOferta) Is Nothing) Then
                Me.tableEtiquetasOferta.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' One-time schema setup for a newly constructed DataSet. It names the DataSet, sets its XML
    ''' namespace and prefix, turns constraint checking on, chooses schema serialization, and
    ''' creates and registers the single typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsEtiquetasOferta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEtiquetasOferta.xsd"
        ' With EnforceConstraints on, any constraints defined on the table are checked as rows
        ' change, not deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the full schema along with the data when the DataSet is serialized,
        ' so a reader can rebuild the typed columns.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created through its public constructor, which sets TableName to
        ' "EtiquetasOferta". That name is what InitVars later looks up, so the two must stay in
        ' step.
        Me.tableEtiquetasOferta = New EtiquetasOfertaDataTable()
        ' Adding the table makes this DataSet its owner. The field above and the collection entry
        ' are the same object from here on.
        MyBase.Tables.Add(Me.tableEtiquetasOferta)
    End Sub

    ''' <summary>
    ''' Signature for the four typed row events. The second argument carries the row already cast to
    ''' EtiquetasOfertaRow plus the DataRowAction, so handlers need no casts.
    ''' </summary>
    Public Delegate Sub EtiquetasOfertaRowChangeEventHandler(ByVal sender As Object, ByVal e As EtiquetasOfertaRowChangeEvent)

    Partial Public Class EtiquetasOfertaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasOfertaRow)
        ''' <summary>
        ''' Cached references to the table's 62 columns, one per field, in the same order as the
        ''' values AddEtiquetasOfertaRow passes. InitVars fills them by column name, and every typed
        ''' row accessor reads through them, so a name mismatch leaves the field Nothing and breaks
        ''' row access for that column.
        ''' </summary>
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnCodPLU As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCadenaEti As Global.System.Data.DataColumn
        Private columnCadenaEti2 As Global.System.Data.DataColumn
        Private columnCadenaEti3 As Global.System.Data.DataColumn
        Private columnPrecio1 As Global.System.Data.DataColumn
        Private columnPrecio2 As Global.System.Data.DataColumn
        Private columnPrecio3 As Global.System.Data.DataColumn
        Private columnPrecio4 As Global.System.Data.DataColumn
        Private columnPrecio5 As Global.System.Data.DataColumn
        Private columnTipoEnvase As Global.System.Data.DataColumn
        Private columnPropUdSup As Global.System.Data.DataColumn
        Private columnPrecioUdSup As Global.System.Data.DataColumn
        Private columnTipo_Oferta_Activa As Global.System.Data.DataColumn
        Private columnOferta1_Precio As Global.System.Data.DataColumn
        Private columnOferta1_Dto As Global.System.Data.DataColumn
        Private columnOferta2_Cada_x_Uds As Global.System.Data.DataColumn
        Private columnOferta2_x_Uds_Regalo As Global.System.Data.DataColumn
        Private columnOferta2_Descrip_Regalo As Global.System.Data.DataColumn
        Private columnOferta2_Plu_Regalo As Global.System.Data.DataColumn
        Private columnOferta2_Plu_Regalo_Descripcion As Global.System.Data.DataColumn
        Private columnOferta3_Primeras_x_Uds As Global.System.Data.DataColumn
        Private columnOferta3_TipoPrecio_Primeras As Global.System.Data.DataColumn
        Private columnOferta3_Precio_Primeras As Global.System.Data.DataColumn
        Private columnOferta3_Siguientes_x_Uds As Global.System.Data.DataColumn
        Private columnOferta3_Precio_Siguientes As Global.System.Data.DataColumn
        Private columnOferta4_Cada_x_Uds As Global.System.Data.DataColumn
        Private columnOferta4_Precio As Global.System.Data.DataColumn
        Private columnFecha_Inicial_Oferta As Global.System.Data.DataColumn
        Private columnFecha_Final_Oferta As Global.System.Data.DataColumn
        ''' <summary>
        ''' The five Oferta1_PVPnConDto columns, like Oferta2_Plu_Regalo_Descripcion and
        ''' Codigo_Alternativo, are the ones whose row accessors support DBNull through Is...Null
        ''' and Set...Null methods.
        ''' </summary>
        Private columnOferta1_PVP1ConDto As Global.System.Data.DataColumn
        Private columnOferta1_PVP2ConDto As Global.System.Data.DataColumn
        Private columnOferta1_PVP3ConDto As Global.System.Data.DataColumn
        Private columnOferta1_PVP4ConDto As Global.System.Data.DataColumn
        Private columnOferta1_PVP5ConDto As Global.System.Data.DataColumn
        Private columnCod_Depto_Venta As Global.System.Data.DataColumn
        Private columnCodigo_Alternativo As Global.System.Data.DataColumn
        Private columnCadenaEti4 As Global.System.Data.DataColumn
        Private columnCadenaEti5 As Global.System.Data.DataColumn
        Private columnCadenaEti6 As Global.System.Data.DataColumn
        Private columnOferta5_Desde_x_Uds_1 As Global.System.Data.DataColumn
        Private columnOferta5_Hasta_x_Uds_1 As Global.System.Data.DataColumn
        Private columnOferta5_Precio_1 As Global.System.Data.DataColumn
        Private columnOferta5_Descuento_1 As Global.System.Data.DataColumn
        Private columnOferta5_Desde_x_Uds_2 As Global.System.Data.DataColumn
        Private columnOferta5_Hasta_x_Uds_2 As Global.System.Data.DataColumn
        Private columnOferta5_Precio_2 As Global.System.Data.DataColumn
        Private columnOferta5_Descuento_2 As Global.System.Data.DataColumn
        Private columnOferta5_Desde_x_Uds_3 As Global.System.Data.DataColumn
        Private columnOferta5_Hasta_x_Uds_3 As Global.System.Data.DataColumn
        Private columnOferta5_Precio_3 As Global.System.Data.DataColumn
        Private columnOferta5_Descuento_3 As Global.System.Data.DataColumn
        Private columnOferta5_Desde_x_Uds_4 As Global.System.Data.DataColumn
        Private columnOferta5_Hasta_x_Uds_4 As Global.System.Data.DataColumn
        Private columnOferta5_Precio_4 As Global.System.Data.DataColumn
        Private columnOferta5_Descuento_4 As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnDto3 As Global.System.Data.DataColumn
        Private columnDto4 As Global.System.Data.DataColumn
        Private columnDto5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor for a fresh, empty table. TableName is set before InitClass so the
        ''' table carries its final name while its columns are set up, all inside one
        ''' BeginInit/EndInit batch.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "EtiquetasOferta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a table that takes its settings from an existing DataTable but copies no rows and
        ''' calls no InitClass. The source table must belong to a DataSet, since each comparison
        ''' reads table.DataSet and would fail on Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source table differs from its DataSet. Setting CaseSensitive
            ' explicitly stops this table from following its DataSet. For example, a True table in
            ' a False DataSet is copied, while a False table in a False DataSet stays inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their names. A table with "en-US" inside a DataSet with
            ' "es-ES" gets its Locale copied, while matching names leave the locale inherited from
            ' whatever DataSet holds this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule as above: the namespace is pinned only when the source table overrode its
            ' DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since neither is inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each ...Column property exposes the cached DataColumn for code that needs the column
        ''' object itself, such as filters or bindings. It returns whatever InitVars last stored, so
        ''' it is Nothing if the column name was not found.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property CadenaEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti
            End Get
        End Property

        Public ReadOnly Property CadenaEti2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti2
            End Get
        End Property

        Public ReadOnly Property CadenaEti3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti3
            End Get
        End Property

        Public ReadOnly Property Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio1
            End Get
        End Property

        Public ReadOnly Property Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio2
            End Get
        End Property

        Public ReadOnly Property Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio3
            End Get
        End Property

        Public ReadOnly Property Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio4
            End Get
        End Property

        Public ReadOnly Property Precio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio5
            End Get
        End Property

        Public ReadOnly Property TipoEnvaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEnvase
            End Get
        End Property

        Public ReadOnly Property PropUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropUdSup
            End Get
        End Property

        Public ReadOnly Property PrecioUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioUdSup
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Activa
            End Get
        End Property

        Public ReadOnly Property Oferta1_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Precio
            End Get
        End Property

        Public ReadOnly Property Oferta1_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Dto
            End Get
        End Property

        Public ReadOnly Property Oferta2_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta2_x_Uds_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_x_Uds_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Descrip_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Descrip_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Plu_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Plu_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Plu_Regalo_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Plu_Regalo_Descripcion
            End Get
        End Property

        Public ReadOnly Property Oferta3_Primeras_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Primeras_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_TipoPrecio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Siguientes_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Siguientes_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_SiguientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Siguientes
            End Get
        End Property

        Public ReadOnly Property Oferta4_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta4_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Precio
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicial_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial_Oferta
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Oferta
            End Get
        End Property

        Public ReadOnly Property Oferta1_PVP1ConDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_PVP1ConDto
            End Get
        End Property

        Public ReadOnly Property Oferta1_PVP2ConDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_PVP2ConDto
            End Get
        End Property

        Public ReadOnly Property Oferta1_PVP3ConDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_PVP3ConDto
            End Get
        End Property

        Public ReadOnly Property Oferta1_PVP4ConDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_PVP4ConDto
            End Get
        End Property

        Public ReadOnly Property Oferta1_PVP5ConDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_PVP5ConDto
            End Get
        End Property

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property Codigo_AlternativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Alternativo
            End Get
        End Property

        Public ReadOnly Property CadenaEti4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti4
            End Get
        End Property

        Public ReadOnly Property CadenaEti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti5
            End Get
        End Property

        Public ReadOnly Property CadenaEti6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti6
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_4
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

        Public ReadOnly Property Dto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto3
            End Get
        End Property

        Public ReadOnly Property Dto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto4
            End Get
        End Property

        Public ReadOnly Property Dto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5
            End Get
        End Property

        ''' <summary>
        ''' Row count straight from the Rows collection, including rows marked Deleted but not yet
        ''' accepted. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer over Rows. With three rows, Item(2) returns the third row and
        ''' Item(3) throws from the underlying collection. The cast succeeds because rows of this
        ''' table are built by NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EtiquetasOfertaRow
            Get
                Return CType(Me.Rows(index),EtiquetasOfertaRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the OnRow... overrides below.
        ''' Changing and Deleting fire before the change takes effect; Changed and Deleted fire
        ''' after it.
        ''' </summary>
        Public Event EtiquetasOfertaRowChanging As EtiquetasOfertaRowChangeEventHandler

        Public Event EtiquetasOfertaRowChanged As EtiquetasOfertaRowChangeEventHandler

        Public Event EtiquetasOfertaRowDeleting As EtiquetasOfertaRowChangeEventHandler

        Public Event EtiquetasOfertaRowDeleted As EtiquetasOfertaRowChangeEventHandler

        ''' <summary>
        ''' Adds a row the caller has already filled, typically one from NewEtiquetasOfertaRow. The
        ''' Rows collection rejects a row that already belongs to this or another table.
        ''' </summary>
        Public Overloads Sub AddEtiquetasOfertaRow(ByVal row As EtiquetasOfertaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it. Every column gets a value, and
        ''' because most parameters are Decimal or Date, this overload cannot store DBNull in those
        ''' columns. Callers who need DBNull in the nullable columns should use
        ''' NewEtiquetasOfertaRow, the Set...Null methods and the other overload.
        ''' </summary>
        Public Overloads Function AddEtiquetasOfertaRow( _
                    ByVal NumEti As Decimal,  _
                    ByVal CodPLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal CadenaEti As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal Precio1 As Decimal,  _
                    ByVal Precio2 As Decimal,  _
                    ByVal Precio3 As Decimal,  _
                    ByVal Precio4 As Decimal,  _
                    ByVal Precio5 As Decimal,  _
                    ByVal TipoEnvase As String,  _
                    ByVal PropUdSup As Decimal,  _
                    ByVal PrecioUdSup As Decimal,  _
                    ByVal Tipo_Oferta_Activa As Decimal,  _
                    ByVal Oferta1_Precio As Decimal,  _
                    ByVal Oferta1_Dto As Decimal,  _
                    ByVal Oferta2_Cada_x_Uds As Decimal,  _
                    ByVal Oferta2_x_Uds_Regalo As Decimal,  _
                    ByVal Oferta2_Descrip_Regalo As String,  _
                    ByVal Oferta2_Plu_Regalo As Decimal,  _
                    ByVal Oferta2_Plu_Regalo_Descripcion As String,  _
                    ByVal Oferta3_Primeras_x_Uds As Decimal,  _
                    ByVal Oferta3_TipoPrecio_Primeras As Decimal,  _
                    ByVal Oferta3_Precio_Primeras As Decimal,  _
                    ByVal Oferta3_Siguientes_x_Uds As Decimal,  _
                    ByVal Oferta3_Precio_Siguientes As Decimal,  _
                    ByVal Oferta4_Cada_x_Uds As Decimal,  _
                    ByVal Oferta4_Precio As Decimal,  _
                    ByVal Fecha_Inicial_Oferta As Date,  _
                    ByVal Fecha_Final_Oferta As Date,  _
                    ByVal Oferta1_PVP1ConDto As Decimal,  _
                    ByVal Oferta1_PVP2ConDto As Decimal,  _
                    ByVal Oferta1_PVP3ConDto As Decimal,  _
                    ByVal Oferta1_PVP4ConDto As Decimal,  _
                    ByVal Oferta1_PVP5ConDto As Decimal,  _
                    ByVal Cod_Depto_Venta As Decimal,  _
                    ByVal Codigo_Alternativo As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal Oferta5_Desde_x_Uds_1 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_1 As Decimal,  _
                    ByVal Oferta5_Precio_1 As Decimal,  _
                    ByVal Oferta5_Descuento_1 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_2 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_2 As Decimal,  _
                    ByVal Oferta5_Precio_2 As Decimal,  _
                    ByVal Oferta5_Descuento_2 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_3 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_3 As Decimal,  _
                    ByVal Oferta5_Precio_3 As Decimal,  _
                    ByVal Oferta5_Descuento_3 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_4 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_4 As Decimal,  _
                    ByVal Oferta5_Precio_4 As Decimal,  _
                    ByVal Oferta5_Descuento_4 As Decimal,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal) As EtiquetasOfertaRow
            ' A typed row created by the table but still detached, so filling it raises no
            ' row-change events.
            Dim rowEtiquetasOfertaRow As EtiquetasOfertaRow = CType(Me.NewRow,EtiquetasOfertaRow)
            ' Values are listed in column order: 62 entries, from NumEti at index 0 to Dto5 at
            ' index 61. Fecha_Inicial_Oferta, for example, is the 30th entry and lands in column
            ' index 29. Reordering parameters, or columns in the schema, without changing this
            ' list puts values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {NumEti, CodPLU, Descripcion, CadenaEti, CadenaEti2, CadenaEti3, Precio1, Precio2, Precio3, Precio4, Precio5, TipoEnvase, PropUdSup, PrecioUdSup, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Descrip_Regalo, Oferta2_Plu_Regalo, Oferta2_Plu_Regalo_Descripcion, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Oferta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4_Cada_x_Uds, Oferta4_Precio, Fecha_Inicial_Oferta, Fecha_Final_Oferta, Oferta1_PVP1ConDto, Oferta1_PVP2ConDto, Oferta1_PVP3ConDto, Oferta1_PVP4ConDto, Oferta1_PVP5ConDto, Cod_Depto_Venta, Codigo_Alternativo, CadenaEti4, CadenaEti5, CadenaEti6, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descuento_1, Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3, Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, Oferta5_Precio_4, Oferta5_Descuento_4, Dto1, Dto2, Dto3, Dto4, Dto5}
            ' ItemArray assigns by position, not by name, which is why the array order above must
            ' match the table's column order exactly.
            rowEtiquetasOfertaRow.ItemArray = columnValuesArray
            ' Attaching the row is what raises the RowChanging and RowChanged events with Action
            ' Add, and it is where constraint checks run.
            Me.Rows.Add(rowEtiquetasOfertaRow)
            Return rowEtiquetasOfertaRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema without rows through CreateInstance, so the result is
        ''' already this typed class. InitVars then points the column fields at the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EtiquetasOfertaDataTable = CType(MyBase.Clone,EtiquetasOfertaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base class whenever it needs a new empty table of this type, such as in
        ''' Clone. Returning the typed class is what lets the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetasOfertaDataTable()
        End Function

        ''' <summary>
        ''' Re-resolves every cached column field from the Columns collection by name. Callers must
        ''' run it after anything that replaces the column objects, such as cloning, or the fields
        ''' would refer to columns that are not this table's.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup yields Nothing rather than throwing when no column has that name, so a
            ' renamed column only fails later, when a row accessor uses the field.
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCadenaEti = MyBase.Columns("CadenaEti")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnPrecio1 = MyBase.Columns("Precio1")
            Me.columnPrecio2 = MyBase.Columns("Precio2")
            Me.columnPrecio3 = MyBase.Columns("Precio3")
            Me.columnPrecio4 = MyBase.Columns("Precio4")
            Me.columnPrecio5 = MyBase.Columns("Precio5")
            Me.columnTipoEnvase = MyBase.Columns("TipoEnvase")
            Me.columnPropUdSup = MyBase.Columns("PropUdSup")
            Me.columnPrecioUdSup = MyBase.Columns("PrecioUdSup")
            Me.columnTipo_Oferta_Activa = MyBase.Columns("Tipo_Oferta_Activa")
            Me.columnOferta1_Precio = MyBase.Columns("Oferta1_Precio")
            Me.columnOferta1_Dto = MyBase.Columns("Oferta1_Dto")
            Me.columnOferta2_Cada_x_Uds = MyBase.Columns("Oferta2_Cada_x_Uds")
            Me.columnOferta2_x_Uds_Regalo = MyBase.Columns("Oferta2_x_Uds_Regalo")
            Me.columnOferta2_Descrip_Regalo = MyBase.Columns("Oferta2_Descrip_Regalo")
            Me.columnOferta2_Plu_Regalo = MyBase.Columns("Oferta2_Plu_Regalo")
            Me.columnOferta2_Plu_Regalo_Descripcion = MyBase.Columns("Oferta2_Plu_Regalo_Descripcion")
            Me.columnOferta3_Primeras_x_Uds = MyBase.Columns("Oferta3_Primeras_x_Uds")
            Me.columnOferta3_TipoPrecio_Primeras = MyBase.Columns("Oferta3_TipoPrecio_Primeras")
            Me.columnOferta3_Precio_Primeras = MyBase.Columns("Oferta3_Precio_Primeras")
            Me.columnOferta3_Siguientes_x_Uds = MyBase.Columns("Oferta3_Siguientes_x_Uds")
            Me.columnOferta3_Precio_Siguientes = MyBase.Columns("Oferta3_Precio_Siguientes")
            Me.columnOferta4_Cada_x_Uds = MyBase.Columns("Oferta4_Cada_x_Uds")
            Me.columnOferta4_Precio = MyBase.Columns("Oferta4_Precio")
            Me.columnFecha_Inicial_Oferta = MyBase.Columns("Fecha_Inicial_Oferta")
            Me.columnFecha_Final_Oferta = MyBase.Columns("Fecha_Final_Oferta")
            Me.columnOferta1_PVP1ConDto = MyBase.Columns("Oferta1_PVP1ConDto")
            Me.columnOferta1_PVP2ConDto = MyBase.Columns("Oferta1_PVP2ConDto")
            Me.columnOferta1_PVP3ConDto = MyBase.Columns("Oferta1_PVP3ConDto")
            Me.columnOferta1_PVP4ConDto = MyBase.Columns("Oferta1_PVP4ConDto")
            Me.columnOferta1_PVP5ConDto = MyBase.Columns("Oferta1_PVP5ConDto")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnCodigo_Alternativo = MyBase.Columns("Codigo_Alternativo")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnOferta5_Desde_x_Uds_1 = MyBase.Columns("Oferta5_Desde_x_Uds_1")
            Me.columnOferta5_Hasta_x_Uds_1 = MyBase.Columns("Oferta5_Hasta_x_Uds_1")
            Me.columnOferta5_Precio_1 = MyBase.Columns("Oferta5_Precio_1")
            Me.columnOferta5_Descuento_1 = MyBase.Columns("Oferta5_Descuento_1")
            Me.columnOferta5_Desde_x_Uds_2 = MyBase.Columns("Oferta5_Desde_x_Uds_2")
            Me.columnOferta5_Hasta_x_Uds_2 = MyBase.Columns("Oferta5_Hasta_x_Uds_2")
            Me.columnOferta5_Precio_2 = MyBase.Columns("Oferta5_Precio_2")
            Me.columnOferta5_Descuento_2 = MyBase.Columns("Oferta5_Descuento_2")
            Me.columnOferta5_Desde_x_Uds_3 = MyBase.Columns("Oferta5_Desde_x_Uds_3")
            Me.columnOferta5_Hasta_x_Uds_3 = MyBase.Columns("Oferta5_Hasta_x_Uds_3")
            Me.columnOferta5_Precio_3 = MyBase.Columns("Oferta5_Precio_3")
            Me.columnOferta5_Descuento_3 = MyBase.Columns("Oferta5_Descuento_3")
            Me.columnOferta5_Desde_x_Uds_4 = MyBase.Columns("Oferta5_Desde_x_Uds_4")
            Me.columnOferta5_Hasta_x_Uds_4 = MyBase.Columns("Oferta5_Hasta_x_Uds_4")
            Me.columnOferta5_Precio_4 = MyBase.Columns("Oferta5_Precio_4")
            Me.columnOferta5_Descuento_4 = MyBase.Columns("Oferta5_Descuento_4")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
        End Sub

        ''' <summary>
        ''' Creates a detached typed row for the caller to fill and pass to AddEtiquetasOfertaRow.
        ''' Until it is added, changes to it raise no table events.
        ''' </summary>
        Public Function NewEtiquetasOfertaRow() As EtiquetasOfertaRow
            Return CType(Me.NewRow,EtiquetasOfertaRow)
        End Function

        ''' <summary>
        ''' Hook the base NewRow uses to build rows. Returning EtiquetasOfertaRow here is what makes
        ''' every CType(..., EtiquetasOfertaRow) in this class valid for rows this table creates.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetasOfertaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds, so row arrays it builds are typed
        ''' as EtiquetasOfertaRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetasOfertaRow)
        End Function

        ''' <summary>
        ''' Base first, then typed: handlers of the untyped RowChanged event run before those of
        ''' EtiquetasOfertaRowChanged. RaiseEvent with no subscribers does nothing.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EtiquetasOfertaRowChanged(Me, New EtiquetasOfertaRowChangeEvent(CType(e.Row,EtiquetasOfertaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base handlers run before the typed one. An exception thrown from either propagates out
        ''' of the change attempt before the change takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EtiquetasOfertaRowChanging(Me, New EtiquetasOfertaRowChangeEvent(CType(e.Row,EtiquetasOfertaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked deleted. The row is passed as is, and reading its current
        ''' values at this point fails because deleted rows expose only original values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EtiquetasOfertaRowDeleted(Me, New EtiquetasOfertaRowChangeEvent(CType(e.Row,EtiquetasOfertaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row is still readable, so handlers that need the row's current values
        ''' must use this event rather than the Deleted one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EtiquetasOfertaRowDeleting(Me, New EtiquetasOfertaRowChangeEvent(CType(e.Row,EtiquetasOfertaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright, so its state becomes Detached. Unlike
        ''' calling Delete on the row, no Deleted-state row stays behind for a later update to send.
        ''' </summary>
        Public Sub RemoveEtiquetasOfertaRow(ByVal row As EtiquetasOfertaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EtiquetasOfertaRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table cast once to its typed form, so each property can reach the cached
        ''' column fields without casting Me.Table on every access.
        ''' </summary>
        Private tableEtiquetasOferta As EtiquetasOfertaDataTable

        ''' <summary>
        ''' Called only through NewRowFromBuilder. The builder ties the row to its table before
        ''' MyBase.New returns, which is why Me.Table is already set on the next line.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtiquetasOferta = CType(Me.Table,EtiquetasOfertaDataTable)
        End Sub

        ''' <summary>
        ''' Typed accessors follow one pattern: read through the cached column and CType the value,
        ''' write by assigning through the row indexer. A DBNull in a column without a try block
        ''' surfaces as InvalidCastException from CType. Writing to an attached row raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property NumEti() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.NumEtiColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.NumEtiColumn) = value
            End Set
        End Property

        Public Property CodPLU() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CodPLUColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getters cast with CType. A DBNull stored here throws InvalidCastException rather
        ''' than returning Nothing, since this accessor has no Is...Null companion.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.DescripcionColumn) = value
            End Set
        End Property

        Public Property CadenaEti() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CadenaEtiColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CadenaEtiColumn) = value
            End Set
        End Property

        Public Property CadenaEti2() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CadenaEti2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CadenaEti2Column) = value
            End Set
        End Property

        Public Property CadenaEti3() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CadenaEti3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CadenaEti3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio1 through Precio5 share this form. Each maps one-to-one to its own column, and
        ''' each getter throws on DBNull.
        ''' </summary>
        Public Property Precio1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Precio1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Precio1Column) = value
            End Set
        End Property

        Public Property Precio2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Precio2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Precio2Column) = value
            End Set
        End Property

        Public Property Precio3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Precio3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Precio3Column) = value
            End Set
        End Property

        Public Property Precio4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Precio4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Precio4Column) = value
            End Set
        End Property

        Public Property Precio5() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Precio5Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Precio5Column) = value
            End Set
        End Property

        Public Property TipoEnvase() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.TipoEnvaseColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.TipoEnvaseColumn) = value
            End Set
        End Property

        Public Property PropUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.PropUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.PropUdSupColumn) = value
            End Set
        End Property

        Public Property PrecioUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.PrecioUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.PrecioUdSupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned as a Decimal with no range check here. Any value the column accepts
        ''' round-trips unchanged.
        ''' </summary>
        Public Property Tipo_Oferta_Activa() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Tipo_Oferta_ActivaColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Tipo_Oferta_ActivaColumn) = value
            End Set
        End Property

        Public Property Oferta1_Precio() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta1_PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_PrecioColumn) = value
            End Set
        End Property

        Public Property Oferta1_Dto() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta1_DtoColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_DtoColumn) = value
            End Set
        End Property

        Public Property Oferta2_Cada_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta2_Cada_x_UdsColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta2_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta2_x_Uds_Regalo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta2_x_Uds_RegaloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta2_x_Uds_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Descrip_Regalo() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta2_Descrip_RegaloColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta2_Descrip_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Plu_Regalo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta2_Plu_RegaloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta2_Plu_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is one of the seven columns this row type treats as nullable, alongside the five
        ''' Oferta1_PVPnConDto columns and Codigo_Alternativo. Check
        ''' IsOferta2_Plu_Regalo_DescripcionNull before reading, because the getter throws when the
        ''' column holds DBNull.
        ''' </summary>
        Public Property Oferta2_Plu_Regalo_Descripcion() As String
            Get
                Try 
                    ' CType of DBNull to String raises InvalidCastException, which the Catch below
                    ' turns into the typed-DataSet exception.
                    Return CType(Me(Me.tableEtiquetasOferta.Oferta2_Plu_Regalo_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure in StrongTypingException, keeping it as the inner
                    ' exception, so callers can tell a null column from other errors. Any
                    ' InvalidCastException here is reported as DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Plu_Regalo_Descripcion' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta2_Plu_Regalo_DescripcionColumn) = value
            End Set
        End Property

        Public Property Oferta3_Primeras_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta3_Primeras_x_UdsColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta3_Primeras_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_TipoPrecio_Primeras() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta3_TipoPrecio_PrimerasColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta3_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Primeras() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta3_Precio_PrimerasColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta3_Precio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Siguientes_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta3_Siguientes_x_UdsColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta3_Siguientes_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Siguientes() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta3_Precio_SiguientesColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta3_Precio_SiguientesColumn) = value
            End Set
        End Property

        Public Property Oferta4_Cada_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta4_Cada_x_UdsColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta4_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta4_Precio() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta4_PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta4_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date accessors behave like the Decimal ones: a DBNull value throws InvalidCastException
        ''' on read, since no null helper exists for this column.
        ''' </summary>
        Public Property Fecha_Inicial_Oferta() As Date
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Fecha_Inicial_OfertaColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Fecha_Inicial_OfertaColumn) = value
            End Set
        End Property

        Public Property Fecha_Final_Oferta() As Date
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Fecha_Final_OfertaColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Fecha_Final_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of five nullable Oferta1_PVPnConDto columns. Reading throws StrongTypingException
        ''' when the value is DBNull, so call IsOferta1_PVP1ConDtoNull first;
        ''' SetOferta1_PVP1ConDtoNull is the only way to store DBNull through the typed API.
        ''' </summary>
        Public Property Oferta1_PVP1ConDto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasOferta.Oferta1_PVP1ConDtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_PVP1ConDto' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_PVP1ConDtoColumn) = value
            End Set
        End Property

        Public Property Oferta1_PVP2ConDto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasOferta.Oferta1_PVP2ConDtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_PVP2ConDto' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_PVP2ConDtoColumn) = value
            End Set
        End Property

        Public Property Oferta1_PVP3ConDto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasOferta.Oferta1_PVP3ConDtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_PVP3ConDto' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_PVP3ConDtoColumn) = value
            End Set
        End Property

        Public Property Oferta1_PVP4ConDto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasOferta.Oferta1_PVP4ConDtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_PVP4ConDto' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_PVP4ConDtoColumn) = value
            End Set
        End Property

        Public Property Oferta1_PVP5ConDto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasOferta.Oferta1_PVP5ConDtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_PVP5ConDto' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta1_PVP5ConDtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable from this row's point of view: the getter has no DBNull guard, so any null
        ''' loaded into this column throws on read.
        ''' </summary>
        Public Property Cod_Depto_Venta() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Cod_Depto_VentaColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable string column. IsCodigo_AlternativoNull and SetCodigo_AlternativoNull go with
        ''' it, and the getter converts a DBNull cast failure into StrongTypingException.
        ''' </summary>
        Public Property Codigo_Alternativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasOferta.Codigo_AlternativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Alternativo' in table 'EtiquetasOferta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Codigo_AlternativoColumn) = value
            End Set
        End Property

        Public Property CadenaEti4() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CadenaEti4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CadenaEti4Column) = value
            End Set
        End Property

        Public Property CadenaEti5() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CadenaEti5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CadenaEti5Column) = value
            End Set
        End Property

        Public Property CadenaEti6() As String
            Get
                Return CType(Me(Me.tableEtiquetasOferta.CadenaEti6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.CadenaEti6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' First of four Oferta5 groups, each a Desde/Hasta/Precio/Descuento quartet with suffixes
        ''' 1 to 4. The accessors only store and return values; nothing here checks how the Desde
        ''' and Hasta values of a group relate to each other.
        ''' </summary>
        Public Property Oferta5_Desde_x_Uds_1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Precio_1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Precio_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Descuento_1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Descuento_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Precio_2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Precio_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Descuento_2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Descuento_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Precio_3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Precio_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Descuento_3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Descuento_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Desde_x_Uds_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Hasta_x_Uds_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Precio_4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Precio_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Oferta5_Descuento_4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Oferta5_Descuento_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1 through Dto5 are plain Decimal accessors, separate from the Oferta1_PVPnConDto
        ''' columns, with no DBNull handling.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Dto2Column) = value
            End Set
        End Property

        Public Property Dto3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Dto3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Dto3Column) = value
            End Set
        End Property

        Public Property Dto4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Dto4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Dto4Column) = value
            End Set
        End Property

        Public Property Dto5() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasOferta.Dto5Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasOferta.Dto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the column holds DBNull. Use it to decide whether the getter, which would
        ''' throw StrongTypingException in that case, is safe to call.
        ''' </summary>
        Public Function IsOferta2_Plu_Regalo_DescripcionNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Oferta2_Plu_Regalo_DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull through the row indexer. On an attached row this raises the row-change
        ''' events and is recorded as a change like any other assignment.
        ''' </summary>
        Public Sub SetOferta2_Plu_Regalo_DescripcionNull()
            Me(Me.tableEtiquetasOferta.Oferta2_Plu_Regalo_DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same check-before-read pattern as the other null helpers, applied to Oferta1_PVP1ConDto.
        ''' </summary>
        Public Function IsOferta1_PVP1ConDtoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Oferta1_PVP1ConDtoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Oferta1_PVP1ConDto, which the Decimal-typed setter cannot do.
        ''' </summary>
        Public Sub SetOferta1_PVP1ConDtoNull()
            Me(Me.tableEtiquetasOferta.Oferta1_PVP1ConDtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOferta1_PVP2ConDtoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Oferta1_PVP2ConDtoColumn)
        End Function

        Public Sub SetOferta1_PVP2ConDtoNull()
            Me(Me.tableEtiquetasOferta.Oferta1_PVP2ConDtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOferta1_PVP3ConDtoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Oferta1_PVP3ConDtoColumn)
        End Function

        Public Sub SetOferta1_PVP3ConDtoNull()
            Me(Me.tableEtiquetasOferta.Oferta1_PVP3ConDtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOferta1_PVP4ConDtoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Oferta1_PVP4ConDtoColumn)
        End Function

        Public Sub SetOferta1_PVP4ConDtoNull()
            Me(Me.tableEtiquetasOferta.Oferta1_PVP4ConDtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOferta1_PVP5ConDtoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Oferta1_PVP5ConDtoColumn)
        End Function

        Public Sub SetOferta1_PVP5ConDtoNull()
            Me(Me.tableEtiquetasOferta.Oferta1_PVP5ConDtoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether Codigo_Alternativo holds DBNull, the case in which its getter throws.
        ''' </summary>
        Public Function IsCodigo_AlternativoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasOferta.Codigo_AlternativoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Codigo_Alternativo. A Nothing string passed to the regular setter is a
        ''' different path from this explicit null assignment.
        ''' </summary>
        Public Sub SetCodigo_AlternativoNull()
            Me(Me.tableEtiquetasOferta.Codigo_AlternativoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the four typed row events: the affected row already cast to
    ''' EtiquetasOfertaRow, plus the base DataRowAction. Both are fixed at construction and exposed
    ''' read-only.
    ''' </summary>
    Public Class EtiquetasOfertaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EtiquetasOfertaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and action exactly as the table's OnRow... overrides pass them. The
        ''' constructor does no checks, so a Nothing row is stored as given.
        ''' </summary>
        Public Sub New(ByVal row As EtiquetasOfertaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row whose change raised the event. During Deleted events it is a deleted row whose
        ''' current values cannot be read.
        ''' </summary>
        Public ReadOnly Property Row() As EtiquetasOfertaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Which kind of change fired the event, such as Add, Change or Delete, copied from the
        ''' base event arguments.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
