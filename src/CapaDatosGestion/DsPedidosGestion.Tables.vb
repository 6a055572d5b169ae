Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPedidosGestion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPedidosGestion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached references to the three tables. InitClass creates them, and InitVars re-reads them
    ''' from MyBase.Tables by name. They stay correct only while nothing replaces a table in that
    ''' collection without a following InitVars call.
    ''' </summary>
    Private tablePedidosVenta_Cabecera As PedidosVenta_CabeceraDataTable
    ''' <summary>
    ''' The line table reference. Its SerieColumn and Num_PedidoColumn form the child side of the
    ''' relation that InitClass builds.
    ''' </summary>
    Private tablePedidosVenta_Lineas As PedidosVenta_LineasDataTable
    ''' <summary>
    ''' A table the set holds but that no relation here joins to another table. Code that matches
    ''' its rows to line rows must compare Serie, Num_Pedido and Linea itself.
    ''' </summary>
    Private tablePedidosVenta_SubLineas_TyC As PedidosVenta_SubLineas_TyCDataTable
    ''' <summary>
    ''' Composite relation from header rows to line rows on Serie plus Num_Pedido. It is built
    ''' without constraints, so it serves for moving between a header and its lines and enforces
    ''' nothing on either table.
    ''' </summary>
    Private relationFK_PedidosVenta_Lineas_PedidosVenta_Cabecera As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the set treats the whole schema build as one
        ' initialization pass instead of reacting to each table and relation as it is added. When
        ' the constructor returns, all three tables and the relation exist, so the typed table
        ' properties of a freshly built instance are set.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field instead of looking the table up. After any change to the Tables
    ''' collection it is only as current as the last InitVars call. The attributes hide it from
    ''' property grids while letting designers serialize the table's contents.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosVenta_Cabecera() As PedidosVenta_CabeceraDataTable
        Get
            Return Me.tablePedidosVenta_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Same caching rule as the header property. The returned table is the child side of the header
    ''' relation, so its Serie and Num_Pedido columns must keep the types of the header's key
    ''' columns or the relation cannot be built.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosVenta_Lineas() As PedidosVenta_LineasDataTable
        Get
            Return Me.tablePedidosVenta_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Same caching rule. No relation refers to this table, so changing its key columns affects no
    ''' other table in the set.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosVenta_SubLineas_TyC() As PedidosVenta_SubLineas_TyCDataTable
        Get
            Return Me.tablePedidosVenta_SubLineas_TyC
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema only. DataSet.Clone copies tables, relations and constraints but no rows,
    ''' so the clone starts empty.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base call creates an instance of this same class, so the cast to DsPedidosGestion
        ' holds.
        Dim cln As DsPedidosGestion = CType(MyBase.Clone,DsPedidosGestion)
        ' Without this call the clone's table and relation fields could still reference objects
        ' that are not in its own collections, and its typed properties would then return the
        ' wrong tables.
        cln.InitVars
        ' Copied explicitly so the clone, when serialized, carries or omits its schema the same
        ' way this instance does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Refreshes both the table references at this level and each table's own cached column
    ''' references. Clone relies on this full refresh.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads the three tables and the relation from the collections by name. A name with no
    ''' table gives Nothing, and the Nothing checks then skip that table's column refresh instead of
    ''' failing. With initTable False, only the references at this level change and each table keeps
    ''' its current column fields. A table with the right name but a different class would make the
    ''' CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePedidosVenta_Cabecera = CType(MyBase.Tables("PedidosVenta_Cabecera"),PedidosVenta_CabeceraDataTable)
        If (initTable = true) Then
            ' MyBase.Tables returns Nothing for an unknown name. This check keeps InitVars from
            ' being called on Nothing, which would throw NullReferenceException.
            If (Not (Me.tablePedidosVenta_Cabecera) Is Nothing) Then
                Me.tablePedidosVenta_Cabecera.InitVars
            End If
        End If
        Me.tablePedidosVenta_Lineas = CType(MyBase.Tables("PedidosVenta_Lineas"),PedidosVenta_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidosVenta_Lineas) Is Nothing) Then
                Me.tablePedidosVenta_Lineas.InitVars
            End If
        End If
        Me.tablePedidosVenta_SubLineas_TyC = CType(MyBase.Tables("PedidosVenta_SubLineas_TyC"),PedidosVenta_SubLineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidosVenta_SubLineas_TyC) Is Nothing) Then
                Me.tablePedidosVenta_SubLineas_TyC.InitVars
            End If
        End If
        ' Looked up last, by the same name InitClass gives the relation. Renaming it in one place
        ' without the other leaves this field Nothing after a refresh.
        Me.relationFK_PedidosVenta_Lineas_PedidosVenta_Cabecera = Me.Relations("FK_PedidosVenta_Lineas_PedidosVenta_Cabecera")
    End Sub

    ''' <summary>
    ''' Defines the schema in a fixed order: set-level settings, then the three tables, then the
    ''' relation. The relation must come after the tables, because its columns must belong to tables
    ''' already in this set.
    ''' </summary>
    Private Sub InitClass()
        ' The set name and namespace become the root element name and namespace when the set is
        ' written as XML. Changing either changes the shape of saved XML and of what reads it
        ' back.
        Me.DataSetName = "DsPedidosGestion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPedidosGestion.xsd"
        ' With EnforceConstraints True, every constraint the tables carry is checked as rows are
        ' added or changed, and a violation throws at that moment.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies of the set carry the full schema along with the
        ' data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are created and added one at a time in header, line, sub-line order. This also
        ' fixes their positions in MyBase.Tables as 0, 1 and 2.
        Me.tablePedidosVenta_Cabecera = New PedidosVenta_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePedidosVenta_Cabecera)
        Me.tablePedidosVenta_Lineas = New PedidosVenta_LineasDataTable()
        MyBase.Tables.Add(Me.tablePedidosVenta_Lineas)
        Me.tablePedidosVenta_SubLineas_TyC = New PedidosVenta_SubLineas_TyCDataTable()
        MyBase.Tables.Add(Me.tablePedidosVenta_SubLineas_TyC)
        ' The last argument False tells the relation to create no UniqueConstraint on the header
        ' pair and no ForeignKeyConstraint on the line pair. Example: a header with Serie "A" and
        ' Num_Pedido 7 is the parent of every line whose Serie is "A" and Num_Pedido is 7. A line
        ' with Num_Pedido 8 and no matching header is still accepted by the relation. The two
        ' column arrays pair up by position, so their order and types must match.
        Me.relationFK_PedidosVenta_Lineas_PedidosVenta_Cabecera = New Global.System.Data.DataRelation("FK_PedidosVenta_Lineas_PedidosVenta_Cabecera", New Global.System.Data.DataColumn() {Me.tablePedidosVenta_Cabecera.SerieColumn, Me.tablePedidosVenta_Cabecera.Num_PedidoColumn}, New Global.System.Data.DataColumn() {Me.tablePedidosVenta_Lineas.SerieColumn, Me.tablePedidosVenta_Lineas.Num_PedidoColumn}, false)
        ' Adding the relation checks that both column arrays belong to tables in this set, which
        ' is why it follows the three Tables.Add calls.
        Me.Relations.Add(Me.relationFK_PedidosVenta_Lineas_PedidosVenta_Cabecera)
    End Sub

    ''' <summary>
    ''' Signature for handlers of the header table's typed row events. The argument carries the row
    ''' already cast to the header row type, together with the DataRowAction that caused the event.
    ''' </summary>
    Public Delegate Sub PedidosVenta_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosVenta_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Signature for the line table's typed events, raised from that table's row change overrides
    ''' with the row cast to PedidosVenta_LineasRow.
    ''' </summary>
    Public Delegate Sub PedidosVenta_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosVenta_LineasRowChangeEvent)

    ''' <summary>
    ''' Signature for the sub-line table's four typed events. OnRowChanged, OnRowChanging,
    ''' OnRowDeleted and OnRowDeleting raise them after the base handling.
    ''' </summary>
    Public Delegate Sub PedidosVenta_SubLineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosVenta_SubLineas_TyCRowChangeEvent)

    Partial Public Class PedidosVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosVenta_CabeceraRow)

        ''' <summary>
        ''' Column accessors such as this one return the table's cached DataColumn field with no
        ''' name lookup. The typed row properties pass these to the row indexer, so a field left
        ''' Nothing makes every read or write of that cell throw ArgumentNullException.
        ''' </summary>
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
        ''' Cod_Iva5 opens the fifth and last tax group. With Porcen_Iva5 through Impor_Rec5 it
        ''' mirrors the first four groups column for column, and only the suffix differs.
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
        ''' The four total columns are stored values. Nothing in this class computes them from the
        ''' tax groups, so keeping them equal to those sums is up to the code that fills the row.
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

        Public ReadOnly Property Total_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Pedido
            End Get
        End Property

        ''' <summary>
        ''' Delegacion is a Decimal code, while the Nombre_Delegacion, address and telephone columns
        ''' further on hold strings stored directly on the header.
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
        ''' Five separate string columns. The positional add overload fills them from positions 42
        ''' to 46 of its value array.
        ''' </summary>
        Public ReadOnly Property Notas_Pedido1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Pedido1
            End Get
        End Property

        Public ReadOnly Property Notas_Pedido2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Pedido2
            End Get
        End Property

        Public ReadOnly Property Notas_Pedido3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Pedido3
            End Get
        End Property

        Public ReadOnly Property Notas_Pedido4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Pedido4
            End Get
        End Property

        Public ReadOnly Property Notas_Pedido5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Pedido5
            End Get
        End Property

        ''' <summary>
        ''' Customer name and address strings are stored on the header itself, so a header row reads
        ''' them without any join to another table.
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

        Public ReadOnly Property Estado_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_Pedido
            End Get
        End Property

        ''' <summary>
        ''' The header spells this column Importe_Pendiente_Servir, while the line table uses
        ''' Importe_pendiente_Servir. The names differ only in case, which matters wherever names
        ''' are compared case-sensitively, for example as XML element names.
        ''' </summary>
        Public ReadOnly Property Importe_Pendiente_ServirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Servir
            End Get
        End Property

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
        ''' Pedido_Cerrado is one of three Boolean columns, with Enviado_Comunicaciones and
        ''' Recibido_Comunicaciones, at positions 66 to 68 of the header values.
        ''' </summary>
        Public ReadOnly Property Pedido_CerradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedido_Cerrado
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
        ''' The two profit totals close the header values at positions 79 and 80. The line table
        ''' keeps per-line Beneficio_UPC and Beneficio_PMC, and nothing here adds those up into
        ''' these totals.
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
        ''' Count is Rows.Count, which includes rows marked Deleted until AcceptChanges removes
        ''' them. It can therefore exceed the number of rows a DataView shows by default.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly, so positions include Deleted rows, and an index outside 0 to
        ''' Count minus 1 throws. The cast assumes every row in the table is a
        ''' PedidosVenta_CabeceraRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosVenta_CabeceraRow
            Get
                Return CType(Me.Rows(index),PedidosVenta_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row built by this table's NewRow. Rows.Add throws if the row already belongs to a
        ''' table, and the Add events and constraint checks run inside this call.
        ''' </summary>
        Public Overloads Sub AddPedidosVenta_CabeceraRow(ByVal row As PedidosVenta_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a header row from 81 positional values. No parameter can carry DBNull,
        ''' so every column given here receives a real value.
        ''' </summary>
        Public Overloads Function AddPedidosVenta_CabeceraRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Pedido As Date,  _
                    ByVal Representante As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Pedido As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Agencia_Transporte As Decimal,  _
                    ByVal Notas_Pedido1 As String,  _
                    ByVal Notas_Pedido2 As String,  _
                    ByVal Notas_Pedido3 As String,  _
                    ByVal Notas_Pedido4 As String,  _
                    ByVal Notas_Pedido5 As String,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Referencia As String,  _
                    ByVal Forma_Envio As String,  _
                    ByVal Num_Bultos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Estado_Pedido As Decimal,  _
                    ByVal Importe_Pendiente_Servir As Decimal,  _
                    ByVal Enviado_Comunicaciones As Boolean,  _
                    ByVal Recibido_Comunicaciones As Boolean,  _
                    ByVal Pedido_Cerrado As Boolean,  _
                    ByVal Tarifa_Venta As Decimal,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal TelefonoMovil As String,  _
                    ByVal Fax As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Telefono1_Delegacion As String,  _
                    ByVal Telefono2_Delegacion As String,  _
                    ByVal TelefonoMovil_Delegacion As String,  _
                    ByVal Fax_Delegacion As String,  _
                    ByVal Total_Beneficio_UPC As Decimal,  _
                    ByVal Total_Beneficio_PMC As Decimal) As PedidosVenta_CabeceraRow
            ' NewRow returns a row in the Detached state, which belongs to the table but is not
            ' yet in Rows.
            Dim rowPedidosVenta_CabeceraRow As PedidosVenta_CabeceraRow = CType(Me.NewRow,PedidosVenta_CabeceraRow)
            ' The values follow column ordinal order. Serie is at 0 and Num_Pedido at 1. The five
            ' tax groups of six values run from 6 through 35, with Cod_Iva1 at 6 and Cod_Iva5 at
            ' 30. Total_Pedido is at 39 and Total_Beneficio_PMC at 80. Inserting or reordering a
            ' table column without changing this array shifts every later value into the wrong
            ' column. That either fails conversion or stores the value under another name.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Pedido, Codigo_Cliente, Fecha_Pedido, Representante, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_Iva4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Total_Pedido, Delegacion, Agencia_Transporte, Notas_Pedido1, Notas_Pedido2, Notas_Pedido3, Notas_Pedido4, Notas_Pedido5, Nombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Referencia, Forma_Envio, Num_Bultos, Total_Punto_Verde, Estado_Pedido, Importe_Pendiente_Servir, Enviado_Comunicaciones, Recibido_Comunicaciones, Pedido_Cerrado, Tarifa_Venta, Telefono1, Telefono2, TelefonoMovil, Fax, E_Mail, Telefono1_Delegacion, Telefono2_Delegacion, TelefonoMovil_Delegacion, Fax_Delegacion, Total_Beneficio_UPC, Total_Beneficio_PMC}
            ' ItemArray assigns all values at once, converting each to its column's type. If any
            ' conversion throws, the exception propagates and the next line never runs, so the row
            ' stays detached.
            rowPedidosVenta_CabeceraRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action and applies the table's
            ' constraints. An exception here also leaves the row detached.
            Me.Rows.Add(rowPedidosVenta_CabeceraRow)
            Return rowPedidosVenta_CabeceraRow
        End Function

        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event reaches its handlers before
        ''' the typed one. e.Row is cast to the header row type for the typed argument.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosVenta_CabeceraRowChanged(Me, New PedidosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is applied. An exception thrown by a handler propagates out of
        ''' the operation that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosVenta_CabeceraRowChanging(Me, New PedidosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted, with the base event first. The row still exists,
        ''' but its current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosVenta_CabeceraRowDeleted(Me, New PedidosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a row is marked Deleted. Handlers can still read the row's values at this
        ''' point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosVenta_CabeceraRowDeleting(Me, New PedidosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table outright instead of marking it Deleted, so a
        ''' later data adapter update sees no deletion. Call Delete on the row when the deletion
        ''' must be saved.
        ''' </summary>
        Public Sub RemovePedidosVenta_CabeceraRow(ByVal row As PedidosVenta_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosVenta_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached once in the constructor. Every typed property goes through it
        ''' to reach its column object.
        ''' </summary>
        Private tablePedidosVenta_Cabecera As PedidosVenta_CabeceraDataTable

        ''' <summary>
        ''' Rows are created by the table through a DataRowBuilder, so Me.Table is already set when
        ''' the cache is filled. Friend keeps code outside the assembly from constructing rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosVenta_Cabecera = CType(Me.Table,PedidosVenta_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' The header row getters cast the stored value directly with no DBNull handling. Reading a
        ''' cell that holds DBNull throws InvalidCastException. Serie, at position 0, is half of the
        ''' key the relation matches against line rows.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.SerieColumn),String)
            End Get
            Set
                ' The setter stores through the row indexer, which converts the value to the
                ' column's type and raises the row's change events. It throws if the row has been
                ' deleted.
                Me(Me.tablePedidosVenta_Cabecera.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Pedido, at position 1, is the other half of the relation key. Changing it or Serie
        ''' on a header changes which line rows the relation returns as its children. No constraint
        ''' carries the change over to those lines.
        ''' </summary>
        Public Property Num_Pedido() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Num_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Num_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code at position 2. A DBNull cell makes the CType throw instead of returning
        ''' zero.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only Date column on the header, at position 3. Assigned values are converted to the
        ''' column's type by the indexer.
        ''' </summary>
        Public Property Fecha_Pedido() As Date
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Fecha_PedidoColumn),Date)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Fecha_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The header keeps its own Representante code at position 4. Line rows carry a separate
        ''' Representante value that nothing here keeps in step with this one.
        ''' </summary>
        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code at position 5, the last field before the first tax group starts.
        ''' </summary>
        Public Property Forma_Pago() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Forma_PagoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Forma_PagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Iva1 begins the first of five groups of six Decimal columns: Cod_Iva, Porcen_Iva,
        ''' Porcen_Rec, Base, Impor_Iva and Impor_Rec, numbered 1 to 5. The row computes none of
        ''' them from the others.
        ''' </summary>
        Public Property Cod_Iva1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Cod_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Cod_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Iva1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Rec1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Base1 sits at position 9. Within each group, Base comes fourth, after the code and the
        ''' two percentages.
        ''' </summary>
        Public Property Base1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Base1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Base1Column) = value
            End Set
        End Property

        Public Property Impor_Iva1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Iva1Column) = value
            End Set
        End Property

        Public Property Impor_Rec1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Rec1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The second group occupies positions 12 to 17, six places after the first.
        ''' </summary>
        Public Property Cod_Iva2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Cod_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Cod_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Rec2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec2Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Base2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Base2Column) = value
            End Set
        End Property

        Public Property Impor_Iva2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Iva2Column) = value
            End Set
        End Property

        Public Property Impor_Rec2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Rec2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The third group occupies positions 18 to 23.
        ''' </summary>
        Public Property Cod_Iva3() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Cod_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Cod_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Rec3() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec3Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Base3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Base3Column) = value
            End Set
        End Property

        Public Property Impor_Iva3() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Iva3Column) = value
            End Set
        End Property

        Public Property Impor_Rec3() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Rec3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The fourth group occupies positions 24 to 29. The table's column accessors near the top
        ''' of the class start at this group's Porcen_Iva4.
        ''' </summary>
        Public Property Cod_Iva4() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Cod_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Cod_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Rec4() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec4Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Base4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Base4Column) = value
            End Set
        End Property

        Public Property Impor_Iva4() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Iva4Column) = value
            End Set
        End Property

        Public Property Impor_Rec4() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Rec4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The fifth group occupies positions 30 to 35 and is the last before the totals.
        ''' </summary>
        Public Property Cod_Iva5() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Cod_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Cod_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Rec5() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Porcen_Rec5Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Base5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Base5Column) = value
            End Set
        End Property

        Public Property Impor_Iva5() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Iva5Column) = value
            End Set
        End Property

        Public Property Impor_Rec5() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Impor_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Impor_Rec5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Bases, Total_Ivas, Total_Rec and Total_Pedido are stored at positions 36 to 39.
        ''' Whoever writes the groups must also write these totals, because the row does not derive
        ''' them.
        ''' </summary>
        Public Property Total_Bases() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_BasesColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_BasesColumn) = value
            End Set
        End Property

        Public Property Total_Ivas() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_IvasColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_IvasColumn) = value
            End Set
        End Property

        Public Property Total_Rec() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_RecColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_RecColumn) = value
            End Set
        End Property

        Public Property Total_Pedido() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code at position 40, followed by Agencia_Transporte at 41.
        ''' </summary>
        Public Property Delegacion() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.DelegacionColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.DelegacionColumn) = value
            End Set
        End Property

        Public Property Agencia_Transporte() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Agencia_TransporteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Agencia_TransporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The first of the five note strings. A DBNull cell throws InvalidCastException here as
        ''' well, so string columns need a value before they are read.
        ''' </summary>
        Public Property Notas_Pedido1() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido1Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido1Column) = value
            End Set
        End Property

        Public Property Notas_Pedido2() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido2Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido2Column) = value
            End Set
        End Property

        Public Property Notas_Pedido3() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido3Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido3Column) = value
            End Set
        End Property

        Public Property Notas_Pedido4() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido4Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido4Column) = value
            End Set
        End Property

        Public Property Notas_Pedido5() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido5Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Notas_Pedido5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The customer block runs from Nombre_Cliente at 47 through Provincia_Cliente at 52.
        ''' </summary>
        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion2_Cliente() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Direccion2_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Direccion2_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.CP_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property Provincia_Cliente() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Provincia_ClienteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The delegation block runs from Nombre_Delegacion at 53 through EMail_Delegacion at 59.
        ''' </summary>
        Public Property Nombre_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Nombre_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Nombre_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion1_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Direccion1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion2_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Direccion2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        Public Property CP_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.CP_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.CP_DelegacionColumn) = value
            End Set
        End Property

        Public Property Poblacion_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Poblacion_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Poblacion_DelegacionColumn) = value
            End Set
        End Property

        Public Property Provincia_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Provincia_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Provincia_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EMail_Delegacion is a separate column from E_Mail at position 74. Each is read and
        ''' written on its own.
        ''' </summary>
        Public Property EMail_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.EMail_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.EMail_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Free-text strings at positions 60 and 61, followed by the numeric Num_Bultos at 62.
        ''' </summary>
        Public Property Referencia() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.ReferenciaColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.ReferenciaColumn) = value
            End Set
        End Property

        Public Property Forma_Envio() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Forma_EnvioColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Forma_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as Decimal, so any rounding to whole values is left to the code that fills it.
        ''' </summary>
        Public Property Num_Bultos() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Num_BultosColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Num_BultosColumn) = value
            End Set
        End Property

        Public Property Total_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code at position 64. The class attaches no meaning to its values and does not
        ''' check them.
        ''' </summary>
        Public Property Estado_Pedido() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Estado_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Estado_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Header-level pending amount at position 65. Line rows keep their own
        ''' Importe_pendiente_Servir, and nothing in this class sums them into this value.
        ''' </summary>
        Public Property Importe_Pendiente_Servir() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Importe_Pendiente_ServirColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Importe_Pendiente_ServirColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getters cast directly as well, so a DBNull cell throws InvalidCastException
        ''' instead of reading as False.
        ''' </summary>
        Public Property Enviado_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Enviado_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Enviado_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Recibido_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Recibido_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Recibido_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 68. The row does not stop edits to other columns when this flag is True.
        ''' </summary>
        Public Property Pedido_Cerrado() As Boolean
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Pedido_CerradoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Pedido_CerradoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code at position 69, the last numeric column before the telephone block.
        ''' </summary>
        Public Property Tarifa_Venta() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Tarifa_VentaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Tarifa_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The header's contact block runs from Telefono1 at 70 through E_Mail at 74. The
        ''' delegation's telephones follow at 75 to 78.
        ''' </summary>
        Public Property Telefono1() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Telefono1Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Telefono2Column),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Telefono2Column) = value
            End Set
        End Property

        Public Property TelefonoMovil() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.TelefonoMovilColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.TelefonoMovilColumn) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.FaxColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.FaxColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.E_MailColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.E_MailColumn) = value
            End Set
        End Property

        Public Property Telefono1_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Telefono1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Telefono1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Telefono2_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Telefono2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Telefono2_DelegacionColumn) = value
            End Set
        End Property

        Public Property TelefonoMovil_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.TelefonoMovil_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.TelefonoMovil_DelegacionColumn) = value
            End Set
        End Property

        Public Property Fax_Delegacion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Fax_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Fax_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 79. This is the next-to-last value the positional add overload supplies.
        ''' </summary>
        Public Property Total_Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Total_Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Cabecera.Total_Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Cabecera.Total_Beneficio_PMCColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the header table's typed events. It pairs the row with the action that
    ''' triggered the event.
    ''' </summary>
    Public Class PedidosVenta_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosVenta_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action exactly as given, with no checks. The table passes e.Row cast
        ''' to the header row type.
        ''' </summary>
        Public Sub New(ByVal row As PedidosVenta_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row the event concerns. For deletion events it is already or about to be marked
        ''' Deleted.
        ''' </summary>
        Public ReadOnly Property Row() As PedidosVenta_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction, such as Add, Change or Delete, copied from the underlying
        ''' DataRowChangeEventArgs.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PedidosVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosVenta_LineasRow)
        ''' <summary>
        ''' Cached column references for the 31 line columns. InitClass sets them, and InitVars
        ''' re-reads them by name after Clone.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Pedido As Global.System.Data.DataColumn
        ''' <summary>
        ''' Linea is not part of the header relation. Within the set, only the line and sub-line
        ''' tables both carry this column.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnPunto_Verde As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        Private columnRepresentante As Global.System.Data.DataColumn
        Private columnNombre_Representante As Global.System.Data.DataColumn
        Private columnIva As Global.System.Data.DataColumn
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        Private columnImporte_Punto_Verde As Global.System.Data.DataColumn
        Private columnPorcen_Punto_Verde As Global.System.Data.DataColumn
        ''' <summary>
        ''' Boolean column at position 17 of the positional add overload.
        ''' </summary>
        Private columnPunto_Verde_IncluidoEnPrecio As Global.System.Data.DataColumn
        Private columnUnidades_Servidas As Global.System.Data.DataColumn
        Private columnUnidades_Pendientes As Global.System.Data.DataColumn
        Private columnUnidades_A_Traspasar As Global.System.Data.DataColumn
        ''' <summary>
        ''' Spelled with a lower-case p, unlike the header's Importe_Pendiente_Servir. InitVars
        ''' looks it up by this exact spelling.
        ''' </summary>
        Private columnImporte_pendiente_Servir As Global.System.Data.DataColumn
        Private columnPosicionVisual As Global.System.Data.DataColumn
        ''' <summary>
        ''' Boolean column at position 23. Sub-line rows carry no such flag, and no relation here
        ''' links lines to sub-lines.
        ''' </summary>
        Private columnArticulo_TyC As Global.System.Data.DataColumn
        Private columnPrecio_Coste_UPC As Global.System.Data.DataColumn
        Private columnPrecio_Coste_PMC As Global.System.Data.DataColumn
        Private columnBeneficio_PMC As Global.System.Data.DataColumn
        Private columnBeneficio_UPC As Global.System.Data.DataColumn
        Private columnCoste_PMC_Unitario As Global.System.Data.DataColumn
        Private columnCoste_UPC_Unitario As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass, so columns are added to a table that already has
        ''' its final name, which InitClass of the set relies on.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidosVenta_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table but adds no columns and calls no
        ''' InitClass. The new table has no columns and its column fields stay Nothing until
        ''' InitVars runs on a populated column collection.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive only when it differs from the source set's setting, so an equal
            ' value stays inherited from whichever set this table joins. The source table must
            ' belong to a DataSet, or table.DataSet is Nothing and this line throws
            ' NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. Equal names count as the same locale and
            ' are left to inheritance.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: copied only when the source table overrides its
            ' set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. No rows are copied by this
            ' constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The line table's column accessors return the cached fields. SerieColumn and
        ''' Num_PedidoColumn are the ones the set's InitClass passes to the relation, so they must
        ''' be set before that relation is built.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Pedido
            End Get
        End Property

        ''' <summary>
        ''' Linea distinguishes lines within one order. The table adds no unique check on it here.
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

        Public ReadOnly Property Unidades_ServidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Servidas
            End Get
        End Property

        Public ReadOnly Property Unidades_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Pendientes
            End Get
        End Property

        Public ReadOnly Property Unidades_A_TraspasarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_A_Traspasar
            End Get
        End Property

        Public ReadOnly Property Importe_pendiente_ServirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_pendiente_Servir
            End Get
        End Property

        ''' <summary>
        ''' PosicionVisual is stored as Decimal at position 22. Rows keep the order they were added
        ''' in Rows, whatever this value holds.
        ''' </summary>
        Public ReadOnly Property PosicionVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionVisual
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Same as the header's Count: it includes rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Direct index into Rows, including Deleted rows. An index outside 0 to Count minus 1
        ''' throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosVenta_LineasRow
            Get
                Return CType(Me.Rows(index),PedidosVenta_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They receive
        ''' PedidosVenta_LineasRowChangeEvent arguments with the row already cast.
        ''' </summary>
        Public Event PedidosVenta_LineasRowChanging As PedidosVenta_LineasRowChangeEventHandler

        Public Event PedidosVenta_LineasRowChanged As PedidosVenta_LineasRowChangeEventHandler

        Public Event PedidosVenta_LineasRowDeleting As PedidosVenta_LineasRowChangeEventHandler

        Public Event PedidosVenta_LineasRowDeleted As PedidosVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing line row. Rows.Add throws if the row already belongs to a table and
        ''' runs the Add events and constraint checks.
        ''' </summary>
        Public Overloads Sub AddPedidosVenta_LineasRow(ByVal row As PedidosVenta_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a line row from 31 positional values. No parameter can carry DBNull, so
        ''' every column gets a value.
        ''' </summary>
        Public Overloads Function AddPedidosVenta_LineasRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Porcen_Iva As Decimal,  _
                    ByVal Representante As Decimal,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Iva As Decimal,  _
                    ByVal Porcen_Recargo As Decimal,  _
                    ByVal Importe_Punto_Verde As Decimal,  _
                    ByVal Porcen_Punto_Verde As Decimal,  _
                    ByVal Punto_Verde_IncluidoEnPrecio As Boolean,  _
                    ByVal Unidades_Servidas As Decimal,  _
                    ByVal Unidades_Pendientes As Decimal,  _
                    ByVal Unidades_A_Traspasar As Decimal,  _
                    ByVal Importe_pendiente_Servir As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Precio_Coste_UPC As Decimal,  _
                    ByVal Precio_Coste_PMC As Decimal,  _
                    ByVal Beneficio_PMC As Decimal,  _
                    ByVal Beneficio_UPC As Decimal,  _
                    ByVal Coste_PMC_Unitario As Decimal,  _
                    ByVal Coste_UPC_Unitario As Decimal,  _
                    ByVal Descripcion As String) As PedidosVenta_LineasRow
            ' NewRow returns a detached row of this table. The cast expects the table to create
            ' PedidosVenta_LineasRow objects.
            Dim rowPedidosVenta_LineasRow As PedidosVenta_LineasRow = CType(Me.NewRow,PedidosVenta_LineasRow)
            ' The values follow column ordinal order. Serie at 0 and Num_Pedido at 1 are the
            ' relation key, Linea is at 2, Total at 9, Articulo_TyC at 23 and Descripcion at 30.
            ' The array must change whenever the table's column order changes, or later values
            ' shift into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Pedido, Linea, Articulo, Unidades, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Iva, Porcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, Unidades_Servidas, Unidades_Pendientes, Unidades_A_Traspasar, Importe_pendiente_Servir, PosicionVisual, Articulo_TyC, Precio_Coste_UPC, Precio_Coste_PMC, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Descripcion}
            ' Each value is converted to its column's type as it is assigned. A failed conversion
            ' throws before the row is added.
            rowPedidosVenta_LineasRow.ItemArray = columnValuesArray
            ' Adding runs the Add events and constraint checks. On an exception the row stays
            ' detached.
            Me.Rows.Add(rowPedidosVenta_LineasRow)
            Return rowPedidosVenta_LineasRow
        End Function

        ''' <summary>
        ''' DataTable.Clone copies the columns and constraints but not the rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base uses CreateInstance to make the copy, so the result is this class and the
            ' cast holds.
            Dim cln As PedidosVenta_LineasDataTable = CType(MyBase.Clone,PedidosVenta_LineasDataTable)
            ' Re-reads the column fields from the clone's own column collection. Without this they
            ' could reference columns the clone does not own.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy produce a typed table instead of a plain DataTable. It runs
        ''' the full constructor, InitClass included.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosVenta_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks columns up by name. A name with no column leaves its field Nothing, and the
        ''' matching row property then fails. Names here must match the names the columns were
        ''' created with.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Pedido = MyBase.Columns("Num_Pedido")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnPunto_Verde = MyBase.Columns("Punto_Verde")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnImporte_Punto_Verde = MyBase.Columns("Importe_Punto_Verde")
            Me.columnPorcen_Punto_Verde = MyBase.Columns("Porcen_Punto_Verde")
            Me.columnPunto_Verde_IncluidoEnPrecio = MyBase.Columns("Punto_Verde_IncluidoEnPrecio")
            Me.columnUnidades_Servidas = MyBase.Columns("Unidades_Servidas")
            Me.columnUnidades_Pendientes = MyBase.Columns("Unidades_Pendientes")
            Me.columnUnidades_A_Traspasar = MyBase.Columns("Unidades_A_Traspasar")
            ' Uses the lower-case p spelling of this table's column.
            Me.columnImporte_pendiente_Servir = MyBase.Columns("Importe_pendiente_Servir")
            Me.columnPosicionVisual = MyBase.Columns("PosicionVisual")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
            Me.columnPrecio_Coste_UPC = MyBase.Columns("Precio_Coste_UPC")
            Me.columnPrecio_Coste_PMC = MyBase.Columns("Precio_Coste_PMC")
            Me.columnBeneficio_PMC = MyBase.Columns("Beneficio_PMC")
            Me.columnBeneficio_UPC = MyBase.Columns("Beneficio_UPC")
            Me.columnCoste_PMC_Unitario = MyBase.Columns("Coste_PMC_Unitario")
            Me.columnCoste_UPC_Unitario = MyBase.Columns("Coste_UPC_Unitario")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub
    End Class

    Partial Public Class PedidosVenta_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached once in the constructor. Every typed property reads its column
        ''' object through it.
        ''' </summary>
        Private tablePedidosVenta_Lineas As PedidosVenta_LineasDataTable

        ''' <summary>
        ''' Called only through a DataRowBuilder from the table, so Me.Table is set before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosVenta_Lineas = CType(Me.Table,PedidosVenta_LineasDataTable)
        End Sub

        ''' <summary>
        ''' As on the header, these getters cast directly. A DBNull cell throws
        ''' InvalidCastException, and there are no IsNull helpers on this class.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.SerieColumn),String)
            End Get
            Set
                ' Changing Serie or Num_Pedido moves the line to another header as far as the
                ' relation is concerned. Nothing checks that such a header exists.
                Me(Me.tablePedidosVenta_Lineas.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Pedido() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Num_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Num_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 2 of the add overload. Sub-line rows repeat Serie, Num_Pedido and Linea, so
        ''' code that renumbers lines must also update the sub-lines that match them.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal, so fractional quantities are kept. The row does not relate this value to
        ''' Unidades_Servidas or Unidades_Pendientes.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio, Dto1, Dto2 and Punto_Verde at positions 5 to 8 are stored separately. The row
        ''' does not derive Total at position 9 from them.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as given. The row applies no range check.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Punto_Verde, Importe_Punto_Verde, Porcen_Punto_Verde and the Boolean
        ''' Punto_Verde_IncluidoEnPrecio are four independent columns. The row keeps no rule among
        ''' them.
        ''' </summary>
        Public Property Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A stored value at position 9. Code that changes the price or discounts must also write
        ''' it, because the row does not recompute it.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.TotalColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Porcen_IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Nombre_Representante() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Nombre_RepresentanteColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Iva at position 13 sits apart from Porcen_Iva at 10 and Porcen_Recargo at 14. Each is
        ''' stored on its own.
        ''' </summary>
        Public Property Iva() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Porcen_RecargoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Property Importe_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Importe_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Importe_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Porcen_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Porcen_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Porcen_Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getters cast directly, so a DBNull cell throws InvalidCastException instead of
        ''' reading as False.
        ''' </summary>
        Public Property Punto_Verde_IncluidoEnPrecio() As Boolean
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Punto_Verde_IncluidoEnPrecioColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Punto_Verde_IncluidoEnPrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades_Servidas, Unidades_Pendientes and Unidades_A_Traspasar sit at positions 18 to
        ''' 20. The row enforces no sum between them and Unidades.
        ''' </summary>
        Public Property Unidades_Servidas() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Unidades_ServidasColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Unidades_ServidasColumn) = value
            End Set
        End Property

        Public Property Unidades_Pendientes() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Unidades_PendientesColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Unidades_PendientesColumn) = value
            End Set
        End Property

        Public Property Unidades_A_Traspasar() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Unidades_A_TraspasarColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Unidades_A_TraspasarColumn) = value
            End Set
        End Property

        Public Property Importe_pendiente_Servir() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Importe_pendiente_ServirColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Importe_pendiente_ServirColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at position 22. Sorting by it is up to the caller, for example through a
        ''' DataView.
        ''' </summary>
        Public Property PosicionVisual() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.PosicionVisualColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.PosicionVisualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at position 23. A True value does not make the table create or check any
        ''' sub-line rows.
        ''' </summary>
        Public Property Articulo_TyC() As Boolean
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Articulo_TyCColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The cost and profit columns run from Precio_Coste_UPC at 24 to Coste_UPC_Unitario at 29.
        ''' Each is stored independently.
        ''' </summary>
        Public Property Precio_Coste_UPC() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Precio_Coste_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Precio_Coste_UPCColumn) = value
            End Set
        End Property

        Public Property Precio_Coste_PMC() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Precio_Coste_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Precio_Coste_PMCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Per-line profit. The header's Total_Beneficio_PMC is a separate stored column, not
        ''' linked to this one.
        ''' </summary>
        Public Property Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Beneficio_PMCColumn) = value
            End Set
        End Property

        Public Property Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Coste_PMC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Coste_PMC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Coste_PMC_UnitarioColumn) = value
            End Set
        End Property

        Public Property Coste_UPC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.Coste_UPC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.Coste_UPC_UnitarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The last value, at position 30, and the line's only free-text column besides
        ''' Nombre_Representante.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tablePedidosVenta_Lineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tablePedidosVenta_Lineas.DescripcionColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the line table's typed events, holding the cast row and the triggering
    ''' action.
    ''' </summary>
    Public Class PedidosVenta_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosVenta_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given. The table builds one instance for each event it raises.
        ''' </summary>
        Public Sub New(ByVal row As PedidosVenta_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosVenta_LineasRow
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

    Partial Public Class PedidosVenta_SubLineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosVenta_SubLineas_TyCRow)
        ''' <summary>
        ''' Cached references to the ten sub-line columns. InitClass sets them when the table is
        ''' built, and InitVars re-reads them by name after Clone.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Pedido As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        ''' <summary>
        ''' D1, D2 and D3 are three Decimal columns at positions 4 to 6, defined in InitClass like
        ''' the rest and with no further rules attached.
        ''' </summary>
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnUnidades_Servidas As Global.System.Data.DataColumn
        Private columnUnidades_Pendientes As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass, so the columns are added to a table that already
        ''' carries the name the set's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidosVenta_SubLineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from another table without adding columns. The source table must belong
        ''' to a DataSet, or the comparisons below throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source differs from its set. Otherwise this
            ' table keeps inheriting from whichever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by string name. Equal names leave the locale inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when the source overrides its set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. Columns and rows are not
            ' copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached field set by InitClass or InitVars. The row properties below pass it
        ''' to the row indexer.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Pedido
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
        ''' A plain accessor for the D1 column. The row reads and writes D1 through it.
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

        Public ReadOnly Property Unidades_ServidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Servidas
            End Get
        End Property

        Public ReadOnly Property Unidades_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Pendientes
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, which includes rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Direct index into Rows, including Deleted rows. An out-of-range index throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosVenta_SubLineas_TyCRow
            Get
                Return CType(Me.Rows(index),PedidosVenta_SubLineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging with the row cast to PedidosVenta_SubLineas_TyCRow, after the
        ''' base RowChanging event.
        ''' </summary>
        Public Event PedidosVenta_SubLineas_TyCRowChanging As PedidosVenta_SubLineas_TyCRowChangeEventHandler

        Public Event PedidosVenta_SubLineas_TyCRowChanged As PedidosVenta_SubLineas_TyCRowChangeEventHandler

        Public Event PedidosVenta_SubLineas_TyCRowDeleting As PedidosVenta_SubLineas_TyCRowChangeEventHandler

        Public Event PedidosVenta_SubLineas_TyCRowDeleted As PedidosVenta_SubLineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built by this table. Rows.Add throws if the row already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddPedidosVenta_SubLineas_TyCRow(ByVal row As PedidosVenta_SubLineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a sub-line row from ten positional values. Every parameter is
        ''' non-nullable, so this overload cannot leave a column DBNull. Use
        ''' NewPedidosVenta_SubLineas_TyCRow for that.
        ''' </summary>
        Public Overloads Function AddPedidosVenta_SubLineas_TyCRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Unidades_Servidas As Decimal,  _
                    ByVal Unidades_Pendientes As Decimal) As PedidosVenta_SubLineas_TyCRow
            ' NewRow goes through NewRowFromBuilder below, so the cast to
            ' PedidosVenta_SubLineas_TyCRow holds.
            Dim rowPedidosVenta_SubLineas_TyCRow As PedidosVenta_SubLineas_TyCRow = CType(Me.NewRow,PedidosVenta_SubLineas_TyCRow)
            ' The values match the column order InitClass creates. Serie at 0, Num_Pedido at 1,
            ' Linea at 2 and Articulo at 3 are followed by D1 to D3 at 4 to 6 and the three unit
            ' columns at 7 to 9. Changing the InitClass order without changing this array shifts
            ' values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Pedido, Linea, Articulo, D1, D2, D3, Unidades, Unidades_Servidas, Unidades_Pendientes}
            ' Each value is converted to its column's type. A failure throws before the row is
            ' added.
            rowPedidosVenta_SubLineas_TyCRow.ItemArray = columnValuesArray
            ' Runs the Add events. No relation or key constraint applies to this table, so
            ' duplicate rows are accepted.
            Me.Rows.Add(rowPedidosVenta_SubLineas_TyCRow)
            Return rowPedidosVenta_SubLineas_TyCRow
        End Function

        ''' <summary>
        ''' The base Clone makes a new instance through CreateInstance and copies the schema without
        ''' rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosVenta_SubLineas_TyCDataTable = CType(MyBase.Clone,PedidosVenta_SubLineas_TyCDataTable)
            ' Re-reads the column fields from the clone's own collection, so the clone's row
            ' properties use the clone's columns.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy return this typed class. Its constructor runs InitClass,
        ''' so the instance starts with all ten columns.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosVenta_SubLineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by the exact name InitClass gives it. A mismatch would leave that
        ''' field Nothing and make its row property throw ArgumentNullException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Pedido = MyBase.Columns("Num_Pedido")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnUnidades_Servidas = MyBase.Columns("Unidades_Servidas")
            Me.columnUnidades_Pendientes = MyBase.Columns("Unidades_Pendientes")
        End Sub

        ''' <summary>
        ''' Creates the ten columns in the order that fixes their ordinals. The positional add
        ''' overload and ItemArray both depend on that order.
        ''' </summary>
        Private Sub InitClass()
            ' Each column has no expression and MappingType.Element, so its value is written as a
            ' child element when the table is saved as XML. No AllowDBNull, default value or key
            ' is set here.
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Pedido = New Global.System.Data.DataColumn("Num_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Pedido)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            ' D1 to D3 are created like the others, as Decimal with no default value, so a new row
            ' holds DBNull in each until it is set.
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnUnidades_Servidas = New Global.System.Data.DataColumn("Unidades_Servidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Servidas)
            ' Unidades_Pendientes is the last column, at ordinal 9. New columns added after it
            ' keep the existing ordinals unchanged.
            Me.columnUnidades_Pendientes = New Global.System.Data.DataColumn("Unidades_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Pendientes)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull, because InitClass sets no default
        ''' values. Example: set only Serie to "A", add the row, and IsD1Null then returns True,
        ''' while reading D1 throws StrongTypingException.
        ''' </summary>
        Public Function NewPedidosVenta_SubLineas_TyCRow() As PedidosVenta_SubLineas_TyCRow
            Return CType(Me.NewRow,PedidosVenta_SubLineas_TyCRow)
        End Function

        ''' <summary>
        ''' Called by the base whenever a row is created. Returning the typed row is what makes
        ''' NewRow and the casts in this table succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosVenta_SubLineas_TyCRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class the table holds, so arrays of rows it builds, such as
        ''' Select results, can be of this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosVenta_SubLineas_TyCRow)
        End Function

        ''' <summary>
        ''' The base RowChanged event fires first, then the typed event with e.Row cast to the
        ''' sub-line row type.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosVenta_SubLineas_TyCRowChanged(Me, New PedidosVenta_SubLineas_TyCRowChangeEvent(CType(e.Row,PedidosVenta_SubLineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is applied. An exception from a handler propagates out of the
        ''' operation that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosVenta_SubLineas_TyCRowChanging(Me, New PedidosVenta_SubLineas_TyCRowChangeEvent(CType(e.Row,PedidosVenta_SubLineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted. Its current values can no longer be read at this
        ''' point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosVenta_SubLineas_TyCRowDeleted(Me, New PedidosVenta_SubLineas_TyCRowChangeEvent(CType(e.Row,PedidosVenta_SubLineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a row is marked Deleted, while its values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosVenta_SubLineas_TyCRowDeleting(Me, New PedidosVenta_SubLineas_TyCRowChangeEvent(CType(e.Row,PedidosVenta_SubLineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out without marking it Deleted, so a data adapter update would
        ''' see no deletion. Call Delete on the row instead when the deletion must be saved.
        ''' </summary>
        Public Sub RemovePedidosVenta_SubLineas_TyCRow(ByVal row As PedidosVenta_SubLineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosVenta_SubLineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached once in the constructor and used by every property and null
        ''' helper.
        ''' </summary>
        Private tablePedidosVenta_SubLineas_TyC As PedidosVenta_SubLineas_TyCDataTable

        ''' <summary>
        ''' Created only through the table's NewRowFromBuilder, so Me.Table is already the sub-line
        ''' table when it is cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosVenta_SubLineas_TyC = CType(Me.Table,PedidosVenta_SubLineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' These getters wrap the cast in a Try. A DBNull cell surfaces as StrongTypingException
        ''' instead of a bare InvalidCastException, and the column's IsNull helper should be checked
        ''' first.
        ''' </summary>
        Public Property Serie() As String
            Get
                ' Only InvalidCastException is caught. Other exceptions, such as reading a row
                ' marked Deleted, pass through unchanged.
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as the inner exception, so its details
                    ' remain available to whoever catches this one.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter converts through the row indexer and raises change events. To clear a
                ' value, use SetSerieNull instead of assigning here.
                Me(Me.tablePedidosVenta_SubLineas_TyC.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Serie. A DBNull Num_Pedido throws StrongTypingException on read.
        ''' </summary>
        Public Property Num_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.Num_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Pedido' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.Num_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea, with Serie and Num_Pedido, is how a sub-line is tied to a line row. Nothing in
        ''' the set checks that such a line exists.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1 is read the same way. A row made by NewPedidosVenta_SubLineas_TyCRow with D1 never
        ''' set throws here.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades, Unidades_Servidas and Unidades_Pendientes are independent stored values. The
        ''' row enforces no sum between them.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.UnidadesColumn) = value
            End Set
        End Property

        Public Property Unidades_Servidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.Unidades_ServidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades_Servidas' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.Unidades_ServidasColumn) = value
            End Set
        End Property

        Public Property Unidades_Pendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosVenta_SubLineas_TyC.Unidades_PendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades_Pendientes' in table 'PedidosVenta_SubLineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosVenta_SubLineas_TyC.Unidades_PendientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull checks the current value for DBNull. Test it before reading Serie to avoid the
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.SerieColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. This is accepted because InitClass leaves every column nullable.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Num_Pedido for DBNull before a read that would otherwise throw.
        ''' </summary>
        Public Function IsNum_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.Num_PedidoColumn)
        End Function

        Public Sub SetNum_PedidoNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.Num_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use before reading D1 on rows built with NewPedidosVenta_SubLineas_TyCRow, where D1
        ''' starts as DBNull.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tablePedidosVenta_SubLineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tablePedidosVenta_SubLineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tablePedidosVenta_SubLineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The unit columns also start as DBNull on rows that did not come from the positional add
        ''' overload.
        ''' </summary>
        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidades_ServidasNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.Unidades_ServidasColumn)
        End Function

        Public Sub SetUnidades_ServidasNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.Unidades_ServidasColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The last of the ten IsNull helpers, one for each column in InitClass.
        ''' </summary>
        Public Function IsUnidades_PendientesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosVenta_SubLineas_TyC.Unidades_PendientesColumn)
        End Function

        ''' <summary>
        ''' Clears the last column. A cleared value reads back through IsUnidades_PendientesNull as
        ''' True.
        ''' </summary>
        Public Sub SetUnidades_PendientesNull()
            Me(Me.tablePedidosVenta_SubLineas_TyC.Unidades_PendientesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument for the sub-line table's typed events, pairing the cast row with the
    ''' triggering action.
    ''' </summary>
    Public Class PedidosVenta_SubLineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosVenta_SubLineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given. The table creates one instance for each raised
        ''' event.
        ''' </summary>
        Public Sub New(ByVal row As PedidosVenta_SubLineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosVenta_SubLineas_TyCRow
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
