Option Strict Off
Option Explicit On

' Typed DataSet DsTraspasosGestion (the order lines picked for a transfer to a delivery note, table DsPedido),
' which FormsBackOffice's OrderToDeliveryTransferForm binds and no file holds, written in the designer's shape from the
' columns the form binds (types as in PedidosVenta_Lineas).

Partial Public Class DsTraspasosGestion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Field behind the DsPedido property. InitClass sets it, and InitVars re-reads it by name
    ''' whenever the set is cloned.
    ''' </summary>
    Private tableDsPedido As DsPedidoDataTable

    ''' <summary>
    ''' BeginInit and EndInit wrap the schema build. A new instance holds an empty DsPedido table
    ''' with 24 columns and no key or constraint.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from the property grid. The Content setting makes designer serialization write the
    ''' table's contents rather than replace the read-only reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DsPedido() As DsPedidoDataTable
        Get
            Return Me.tableDsPedido
        End Get
    End Property

    ''' <summary>
    ''' Base cloning copies the schema without rows. InitVars rebinds the table field to the clone's
    ''' own table, and the serialization mode is copied so the clone serializes identically.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTraspasosGestion = CType(MyBase.Clone,DsTraspasosGestion)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up the table by the fixed name "DsPedido"; if it is absent the field is Nothing and
    ''' the column step is skipped. With initTable False, the 24 column fields of the table are left
    ''' as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDsPedido = CType(MyBase.Tables("DsPedido"),DsPedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDsPedido) Is Nothing) Then
                Me.tableDsPedido.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is True, but DsPedido defines no constraint at all. Nothing is therefore
    ''' checked on add or edit, and rows with identical values in every column are all kept.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTraspasosGestion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTraspasosGestion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDsPedido = New DsPedidoDataTable()
        MyBase.Tables.Add(Me.tableDsPedido)
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed DsPedido events, so handlers get the row already cast.
    ''' </summary>
    Public Delegate Sub DsPedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As DsPedidoRowChangeEvent)

    Partial Public Class DsPedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsPedidoRow)
        ''' <summary>
        ''' One field per column built in InitClass, 24 in all. The typed row accessors index by
        ''' these objects, so each field must point at a column of this same table.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnUnidades_Servidas As Global.System.Data.DataColumn
        Private columnUnidades_Pendientes As Global.System.Data.DataColumn
        Private columnUnidades_A_Traspasar As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnPunto_Verde As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Pedido As Global.System.Data.DataColumn
        Private columnLinea_Pedido As Global.System.Data.DataColumn
        Private columnRepresentante As Global.System.Data.DataColumn
        Private columnNombre_Representante As Global.System.Data.DataColumn
        Private columnImporte_Punto_Verde As Global.System.Data.DataColumn
        Private columnPorcen_Punto_Verde As Global.System.Data.DataColumn
        Private columnPunto_Verde_Incluido_En_Precio As Global.System.Data.DataColumn
        Private columnIva As Global.System.Data.DataColumn
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn

        ''' <summary>
        ''' CreateInstance also uses this constructor, so every clone or copy of the table starts
        ''' from the full 24-column schema.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DsPedido"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings only and builds no columns, leaving all 24 column fields
        ''' Nothing until InitVars runs. CaseSensitive, Locale and Namespace are copied only where
        ''' they differ from the set's; table.DataSet must not be Nothing.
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
        ''' String column; Serie and Nombre_Representante are the only other String columns.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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
        ''' Decimal column. Like every column in this table it has no expression, so its value is
        ''' never derived from the other unit columns.
        ''' </summary>
        Public ReadOnly Property Unidades_A_TraspasarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_A_Traspasar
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

        Public ReadOnly Property Linea_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Pedido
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

        ''' <summary>
        ''' Boolean column, as is Articulo_TyC; the remaining nineteen columns are Decimal apart
        ''' from the three String ones.
        ''' </summary>
        Public ReadOnly Property Punto_Verde_Incluido_En_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunto_Verde_Incluido_En_Precio
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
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

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which still counts rows marked Deleted until their changes are
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the positional row to DsPedidoRow; an index outside 0 to Count - 1 raises the
        ''' collection's out-of-range exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DsPedidoRow
            Get
                Return CType(Me.Rows(index),DsPedidoRow)
            End Get
        End Property

        Public Event DsPedidoRowChanging As DsPedidoRowChangeEventHandler

        Public Event DsPedidoRowChanged As DsPedidoRowChangeEventHandler

        Public Event DsPedidoRowDeleting As DsPedidoRowChangeEventHandler

        Public Event DsPedidoRowDeleted As DsPedidoRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row already built, usually from NewDsPedidoRow. With no constraints defined,
        ''' the add is never rejected for duplicate values.
        ''' </summary>
        Public Overloads Sub AddDsPedidoRow(ByVal row As DsPedidoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The 24 arguments are placed into ItemArray in exactly the column order InitClass uses,
        ''' so adding or moving a column means changing this array in step. A call whose Unidades is
        ''' 10 and Unidades_Servidas is 4 stores Unidades_Pendientes as whatever was passed, not 6
        ''' by calculation.
        ''' </summary>
        Public Overloads Function AddDsPedidoRow(ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Unidades_Servidas As Decimal, ByVal Unidades_Pendientes As Decimal, ByVal Unidades_A_Traspasar As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Serie As String, ByVal Num_Pedido As Decimal, ByVal Linea_Pedido As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_Incluido_En_Precio As Boolean, ByVal Iva As Decimal, ByVal Porcen_Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Articulo_TyC As Boolean) As DsPedidoRow
            Dim rowDsPedidoRow As DsPedidoRow = CType(Me.NewRow,DsPedidoRow)
            Dim columnValuesArray() As Object = New Object() {Linea, Articulo, Descripcion, Unidades, Unidades_Servidas, Unidades_Pendientes, Unidades_A_Traspasar, Precio, Dto1, Dto2, Punto_Verde, Total, Serie, Num_Pedido, Linea_Pedido, Representante, Nombre_Representante, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_Incluido_En_Precio, Iva, Porcen_Iva, Porcen_Recargo, Articulo_TyC}
            rowDsPedidoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDsPedidoRow)
            Return rowDsPedidoRow
        End Function

        ''' <summary>
        ''' The base clone creates the copy through CreateInstance and then applies this schema.
        ''' InitVars re-reads all 24 column fields so they refer to the clone's columns instead of
        ''' this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DsPedidoDataTable = CType(MyBase.Clone,DsPedidoDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning and copying build a DsPedidoDataTable, which the casts in both Clone
        ''' methods depend on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DsPedidoDataTable()
        End Function

        ''' <summary>
        ''' Name lookup for every column; a name missing from the table leaves its field Nothing,
        ''' and the accessors that use it would then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnUnidades_Servidas = MyBase.Columns("Unidades_Servidas")
            Me.columnUnidades_Pendientes = MyBase.Columns("Unidades_Pendientes")
            Me.columnUnidades_A_Traspasar = MyBase.Columns("Unidades_A_Traspasar")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnPunto_Verde = MyBase.Columns("Punto_Verde")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Pedido = MyBase.Columns("Num_Pedido")
            Me.columnLinea_Pedido = MyBase.Columns("Linea_Pedido")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnImporte_Punto_Verde = MyBase.Columns("Importe_Punto_Verde")
            Me.columnPorcen_Punto_Verde = MyBase.Columns("Porcen_Punto_Verde")
            Me.columnPunto_Verde_Incluido_En_Precio = MyBase.Columns("Punto_Verde_Incluido_En_Precio")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
        End Sub

        ''' <summary>
        ''' Every column is built with no expression, mapped as an element, and left nullable. This
        ''' table therefore computes no value and rejects no row; totals and pending units are
        ''' whatever the caller writes.
        ''' </summary>
        Private Sub InitClass()
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnUnidades_Servidas = New Global.System.Data.DataColumn("Unidades_Servidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Servidas)
            Me.columnUnidades_Pendientes = New Global.System.Data.DataColumn("Unidades_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Pendientes)
            Me.columnUnidades_A_Traspasar = New Global.System.Data.DataColumn("Unidades_A_Traspasar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_A_Traspasar)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnPunto_Verde = New Global.System.Data.DataColumn("Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Pedido = New Global.System.Data.DataColumn("Num_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Pedido)
            Me.columnLinea_Pedido = New Global.System.Data.DataColumn("Linea_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Pedido)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnImporte_Punto_Verde = New Global.System.Data.DataColumn("Importe_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Punto_Verde)
            Me.columnPorcen_Punto_Verde = New Global.System.Data.DataColumn("Porcen_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Punto_Verde)
            Me.columnPunto_Verde_Incluido_En_Precio = New Global.System.Data.DataColumn("Punto_Verde_Incluido_En_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde_Incluido_En_Precio)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull; it joins the table only through
        ''' AddDsPedidoRow or Rows.Add.
        ''' </summary>
        Public Function NewDsPedidoRow() As DsPedidoRow
            Return CType(Me.NewRow,DsPedidoRow)
        End Function

        ''' <summary>
        ''' NewRow creates rows through this method, which keeps the DsPedidoRow casts throughout
        ''' this class valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsPedidoRow(builder)
        End Function

        ''' <summary>
        ''' The base class uses this type when it builds arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsPedidoRow)
        End Function

        ''' <summary>
        ''' The base handler raises the untyped event first, then the typed event carries the same
        ''' row and action; the three overrides below follow the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DsPedidoRowChanged(Me, New DsPedidoRowChangeEvent(CType(e.Row,DsPedidoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a proposed value is committed, both for edits through the typed setters
        ''' and for additions.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DsPedidoRowChanging(Me, New DsPedidoRowChangeEvent(CType(e.Row,DsPedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DsPedidoRowDeleted(Me, New DsPedidoRowChangeEvent(CType(e.Row,DsPedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DsPedidoRowDeleting(Me, New DsPedidoRowChangeEvent(CType(e.Row,DsPedidoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out immediately instead of marking it Deleted, so no pending
        ''' delete remains.
        ''' </summary>
        Public Sub RemoveDsPedidoRow(ByVal row As DsPedidoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DsPedidoRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached when the row is built so every accessor reaches its column object
        ''' directly.
        ''' </summary>
        Private tableDsPedido As DsPedidoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDsPedido = CType(Me.Table,DsPedidoDataTable)
        End Sub

        ''' <summary>
        ''' Every getter in this class follows the same pattern: a DBNull cell makes CType fail, and
        ''' the InvalidCastException is rethrown as StrongTypingException naming the column and
        ''' table. Rows from NewDsPedidoRow start with every cell DBNull, so check IsLineaNull
        ''' before reading.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                ' On an attached row, writing here raises DsPedidoRowChanging and
                ' DsPedidoRowChanged; no constraint can refuse the value.
                Me(Me.tableDsPedido.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            ' Accepted because Linea, like every column here, allows DBNull; afterwards the getter
            ' throws until a value is written again.
            Me(Me.tableDsPedido.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.ArticuloColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDsPedido.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    ' Descripcion is String, yet a DBNull cell still throws here rather than
                    ' returning Nothing or an empty string.
                    Return CType(Me(Me.tableDsPedido.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDsPedido.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Stored as given. No expression ties Unidades to Unidades_Servidas or
        ''' Unidades_Pendientes, so changing one of them leaves the others untouched.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.UnidadesColumn) = value
            End Set
        End Property

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDsPedido.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Unidades_Servidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Unidades_ServidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades_Servidas' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Unidades_ServidasColumn) = value
            End Set
        End Property

        Public Function IsUnidades_ServidasNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Unidades_ServidasColumn)
        End Function

        Public Sub SetUnidades_ServidasNull()
            Me(Me.tableDsPedido.Unidades_ServidasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Unidades_Pendientes() As Decimal
            Get
                Try 
                    ' With Unidades 10 and Unidades_Servidas 4, this column holds 6 only if the
                    ' caller wrote 6; a later change to Unidades_Servidas does not update it.
                    Return CType(Me(Me.tableDsPedido.Unidades_PendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades_Pendientes' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Unidades_PendientesColumn) = value
            End Set
        End Property

        Public Function IsUnidades_PendientesNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Unidades_PendientesColumn)
        End Function

        Public Sub SetUnidades_PendientesNull()
            Me(Me.tableDsPedido.Unidades_PendientesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Unidades_A_Traspasar() As Decimal
            Get
                Try 
                    ' Plain Decimal cell with no range check: a value above Unidades_Pendientes,
                    ' or below zero, is stored unchanged.
                    Return CType(Me(Me.tableDsPedido.Unidades_A_TraspasarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades_A_Traspasar' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Unidades_A_TraspasarColumn) = value
            End Set
        End Property

        Public Function IsUnidades_A_TraspasarNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Unidades_A_TraspasarColumn)
        End Function

        Public Sub SetUnidades_A_TraspasarNull()
            Me(Me.tableDsPedido.Unidades_A_TraspasarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Precio() As Decimal
            Get
                Try 
                    ' Precio, Dto1, Dto2 and Total are independent cells; writing Precio does not
                    ' recompute Total.
                    Return CType(Me(Me.tableDsPedido.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.PrecioColumn) = value
            End Set
        End Property

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDsPedido.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Decimal is accepted, including negative values or values over 100.
                Me(Me.tableDsPedido.Dto1Column) = value
            End Set
        End Property

        Public Function IsDto1Null() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Dto1Column)
        End Function

        Public Sub SetDto1Null()
            Me(Me.tableDsPedido.Dto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Dto2Column) = value
            End Set
        End Property

        Public Function IsDto2Null() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Dto2Column)
        End Function

        Public Sub SetDto2Null()
            Me(Me.tableDsPedido.Dto2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Punto_Verde() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Punto_VerdeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Punto_Verde' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Punto_VerdeColumn) = value
            End Set
        End Property

        Public Function IsPunto_VerdeNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Punto_VerdeColumn)
        End Function

        Public Sub SetPunto_VerdeNull()
            Me(Me.tableDsPedido.Punto_VerdeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Total() As Decimal
            Get
                Try 
                    ' Not derived inside the table. With Precio 10 and Unidades 3, Total is
                    ' whatever was written, not 30 by calculation.
                    Return CType(Me(Me.tableDsPedido.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.TotalColumn) = value
            End Set
        End Property

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDsPedido.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    ' String column; a DBNull cell throws StrongTypingException like the Decimal
                    ' columns do.
                    Return CType(Me(Me.tableDsPedido.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.SerieColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDsPedido.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Num_Pedido() As Decimal
            Get
                Try 
                    ' Serie, Num_Pedido and Linea_Pedido form no key here, so two rows carrying
                    ' the same three values are both kept.
                    Return CType(Me(Me.tableDsPedido.Num_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Pedido' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Num_PedidoColumn) = value
            End Set
        End Property

        Public Function IsNum_PedidoNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Num_PedidoColumn)
        End Function

        Public Sub SetNum_PedidoNull()
            Me(Me.tableDsPedido.Num_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Linea_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Pedido' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Linea_PedidoColumn) = value
            End Set
        End Property

        Public Function IsLinea_PedidoNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Linea_PedidoColumn)
        End Function

        Public Sub SetLinea_PedidoNull()
            Me(Me.tableDsPedido.Linea_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Representante() As Decimal
            Get
                Try 
                    ' Representante and Nombre_Representante are stored separately; writing one
                    ' never updates the other.
                    Return CType(Me(Me.tableDsPedido.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.RepresentanteColumn) = value
            End Set
        End Property

        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.RepresentanteColumn)
        End Function

        Public Sub SetRepresentanteNull()
            Me(Me.tableDsPedido.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre_Representante() As String
            Get
                Try 
                    ' Reading a DBNull name throws rather than returning an empty string; check
                    ' IsNombre_RepresentanteNull first.
                    Return CType(Me(Me.tableDsPedido.Nombre_RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Representante' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        Public Function IsNombre_RepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Nombre_RepresentanteColumn)
        End Function

        Public Sub SetNombre_RepresentanteNull()
            Me(Me.tableDsPedido.Nombre_RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Importe_Punto_Verde() As Decimal
            Get
                Try 
                    ' Stored independently of Punto_Verde and Porcen_Punto_Verde; no relation
                    ' among the three is checked or computed here.
                    Return CType(Me(Me.tableDsPedido.Importe_Punto_VerdeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Punto_Verde' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Importe_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Function IsImporte_Punto_VerdeNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Importe_Punto_VerdeColumn)
        End Function

        Public Sub SetImporte_Punto_VerdeNull()
            Me(Me.tableDsPedido.Importe_Punto_VerdeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Porcen_Punto_Verde() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Porcen_Punto_VerdeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Punto_Verde' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Porcen_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Function IsPorcen_Punto_VerdeNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Porcen_Punto_VerdeColumn)
        End Function

        Public Sub SetPorcen_Punto_VerdeNull()
            Me(Me.tableDsPedido.Porcen_Punto_VerdeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Punto_Verde_Incluido_En_Precio() As Boolean
            Get
                Try 
                    ' Boolean read of a DBNull cell throws instead of returning False, so a row
                    ' whose flag was never set needs IsPunto_Verde_Incluido_En_PrecioNull checked
                    ' first.
                    Return CType(Me(Me.tableDsPedido.Punto_Verde_Incluido_En_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Punto_Verde_Incluido_En_Precio' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Punto_Verde_Incluido_En_PrecioColumn) = value
            End Set
        End Property

        Public Function IsPunto_Verde_Incluido_En_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Punto_Verde_Incluido_En_PrecioColumn)
        End Function

        Public Sub SetPunto_Verde_Incluido_En_PrecioNull()
            Me(Me.tableDsPedido.Punto_Verde_Incluido_En_PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Iva() As Decimal
            Get
                Try 
                    ' Iva, Porcen_Iva and Porcen_Recargo are separate Decimal cells; setting Iva
                    ' fills in neither percentage.
                    Return CType(Me(Me.tableDsPedido.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.IvaColumn) = value
            End Set
        End Property

        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.IvaColumn)
        End Function

        Public Sub SetIvaNull()
            Me(Me.tableDsPedido.IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Porcen_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsPedido.Porcen_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Function IsPorcen_IvaNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Porcen_IvaColumn)
        End Function

        Public Sub SetPorcen_IvaNull()
            Me(Me.tableDsPedido.Porcen_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Porcen_Recargo() As Decimal
            Get
                Try 
                    ' Any Decimal is accepted, including zero for a row with no Porcen_Recargo.
                    Return CType(Me(Me.tableDsPedido.Porcen_RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Recargo' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Function IsPorcen_RecargoNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Porcen_RecargoColumn)
        End Function

        Public Sub SetPorcen_RecargoNull()
            Me(Me.tableDsPedido.Porcen_RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    ' Boolean like Punto_Verde_Incluido_En_Precio; a DBNull cell raises
                    ' StrongTypingException instead of reading as False.
                    Return CType(Me(Me.tableDsPedido.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'DsPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsPedido.Articulo_TyCColumn) = value
            End Set
        End Property

        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tableDsPedido.Articulo_TyCColumn)
        End Function

        Public Sub SetArticulo_TyCNull()
            ' Leaves Articulo_TyC DBNull, after which IsArticulo_TyCNull returns True and the
            ' getter throws.
            Me(Me.tableDsPedido.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed DsPedido events: the affected row and the DataRowAction reported by
    ''' the base event.
    ''' </summary>
    Public Class DsPedidoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DsPedidoRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DsPedidoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DsPedidoRow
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
