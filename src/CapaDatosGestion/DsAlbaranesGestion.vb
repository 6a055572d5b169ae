' Holds two typed in-memory tables nested in the DsAlbaranesGestion DataSet: rows keyed by Serie,
' Num_Albaran and Linea with quantities, prices, tax rates, invoice data and margins, and a second
' table of per-client rows with customer name, article and discount. Each table keeps its
' DataColumn objects in private fields. InitClass builds the columns and constraints when a table
' is first constructed, and InitVars re-binds the same fields by column name after cloning or
' deserialization. The typed Add, Find, New and Remove members wrap the base Rows collection, and
' the row-change overrides re-raise the base events as typed events. GetTypedTableSchema supplies
' the XML schema for serialization and adds the DataSet's schema to the caller's set only when no
' byte-identical copy is already registered under its namespace.
Option Strict Off
Option Explicit On

Partial Public Class DsAlbaranesGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaConsumosGestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaConsumosGestionRow)
        
        ''' <summary>
        ''' Cached column references shared by the members below: InitClass creates and stores them,
        ''' InitVars re-points them by name on clones, and the unique constraint in InitClass is
        ''' built from the Serie, Num_Albaran and Linea fields, so these must be set before any
        ''' constraint or lookup uses them.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Albaran As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Plain stored value; no column expression ties Total to Unidades and Precio here, so
        ''' callers must keep the three consistent themselves.
        ''' </summary>
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnCodFamilia As Global.System.Data.DataColumn
        
        Private columnCodSubfamilia As Global.System.Data.DataColumn
        
        Private columnFacturado As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnNumero_Factura As Global.System.Data.DataColumn
        
        Private columnSerie_Factura As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        
        Private columnIva_Incluidor_Venta As Global.System.Data.DataColumn
        
        Private columnTotal_Beneficio_UPC As Global.System.Data.DataColumn
        
        Private columnTotal_Beneficio_PMC As Global.System.Data.DataColumn
        
        Private columnCodigo_Marca As Global.System.Data.DataColumn
        
        Private columnCodigo_TipoArticulo As Global.System.Data.DataColumn
        
        Private columnCoste_PMC_Unitario As Global.System.Data.DataColumn
        
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed events raised by the OnRow* overrides after the base DataTable has handled the
        ''' change, carrying the row already cast to VistaConsumosGestionRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaConsumosGestionRowChanged As VistaConsumosGestionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaConsumosGestionRowDeleting As VistaConsumosGestionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaConsumosGestionRowDeleted As VistaConsumosGestionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddVistaConsumosGestionRow(ByVal row As VistaConsumosGestionRow)
            ' The row must have been created by this table's NewRow or NewVistaConsumosGestionRow;
            ' DataRowCollection.Add rejects a row that belongs to another table, and it enforces
            ' the key and non-null rules set up in InitClass at this point.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddVistaConsumosGestionRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal CodFamilia As Decimal,  _
                    ByVal CodSubfamilia As Decimal,  _
                    ByVal Facturado As Boolean,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Numero_Factura As Decimal,  _
                    ByVal Serie_Factura As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Porcen_Iva As Decimal,  _
                    ByVal Porcen_Recargo As Decimal,  _
                    ByVal Iva_Incluidor_Venta As Boolean,  _
                    ByVal Total_Beneficio_UPC As Decimal,  _
                    ByVal Total_Beneficio_PMC As Decimal,  _
                    ByVal Codigo_Marca As Decimal,  _
                    ByVal Codigo_TipoArticulo As Decimal,  _
                    ByVal Coste_PMC_Unitario As Decimal,  _
                    ByVal Fecha_Albaran As Date) As VistaConsumosGestionRow
            ' NewRow goes through NewRowFromBuilder, so the new row is always the typed class and
            ' this cast cannot fail.
            Dim rowVistaConsumosGestionRow As VistaConsumosGestionRow = CType(Me.NewRow,VistaConsumosGestionRow)
            ' ItemArray assigns by position, so this order must match the order in which InitClass
            ' adds the columns. Swapping Precio and Total here would silently store each in the
            ' other's column, because both are Decimal.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Linea, Codigo_Cliente, Articulo, Unidades, Precio, Total, CodFamilia, CodSubfamilia, Facturado, Fecha_Factura, Numero_Factura, Serie_Factura, Descripcion, Porcen_Iva, Porcen_Recargo, Iva_Incluidor_Venta, Total_Beneficio_UPC, Total_Beneficio_PMC, Codigo_Marca, Codigo_TipoArticulo, Coste_PMC_Unitario, Fecha_Albaran}
            ' Values are converted to the column types during this assignment; the primary-key and
            ' AllowDBNull rules are checked when the row joins the table below.
            rowVistaConsumosGestionRow.ItemArray = columnValuesArray
            ' A row whose Serie, Num_Albaran and Linea match an existing row fails here with a
            ' ConstraintException, and nothing is added.
            Me.Rows.Add(rowVistaConsumosGestionRow)
            Return rowVistaConsumosGestionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_AlbaranLinea(ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Linea As Decimal) As VistaConsumosGestionRow
            ' Rows.Find searches the primary key created by the unique constraint in InitClass, so
            ' the values must be given in key order Serie, Num_Albaran, Linea. For example ("A",
            ' 1001, 3) returns that line or Nothing when no row matches, and casting Nothing
            ' yields Nothing.
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Albaran, Linea}),VistaConsumosGestionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The clone gets its own DataColumn objects, so InitVars must re-bind the cached
            ' fields by name; without it the clone's fields would stay unset or point at columns
            ' it does not own.
            Dim cln As VistaConsumosGestionDataTable = CType(MyBase.Clone,VistaConsumosGestionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs a fresh table of the same type, as in
            ' Clone; returning a plain DataTable would make the cast in Clone fail.
            Return New VistaConsumosGestionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name and returns Nothing when the table has no such column, so
            ' these names must match the ones InitClass uses.
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnFacturado = MyBase.Columns("Facturado")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnNumero_Factura = MyBase.Columns("Numero_Factura")
            Me.columnSerie_Factura = MyBase.Columns("Serie_Factura")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnIva_Incluidor_Venta = MyBase.Columns("Iva_Incluidor_Venta")
            Me.columnTotal_Beneficio_UPC = MyBase.Columns("Total_Beneficio_UPC")
            Me.columnTotal_Beneficio_PMC = MyBase.Columns("Total_Beneficio_PMC")
            Me.columnCodigo_Marca = MyBase.Columns("Codigo_Marca")
            Me.columnCodigo_TipoArticulo = MyBase.Columns("Codigo_TipoArticulo")
            Me.columnCoste_PMC_Unitario = MyBase.Columns("Coste_PMC_Unitario")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order AddVistaConsumosGestionRow lists its values,
            ' which fixes each column's ItemArray position; MappingType.Element writes each value
            ' as a child element in XML.
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturado)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnNumero_Factura = New Global.System.Data.DataColumn("Numero_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Factura)
            Me.columnSerie_Factura = New Global.System.Data.DataColumn("Serie_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Factura)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnIva_Incluidor_Venta = New Global.System.Data.DataColumn("Iva_Incluidor_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluidor_Venta)
            Me.columnTotal_Beneficio_UPC = New Global.System.Data.DataColumn("Total_Beneficio_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_UPC)
            Me.columnTotal_Beneficio_PMC = New Global.System.Data.DataColumn("Total_Beneficio_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_PMC)
            Me.columnCodigo_Marca = New Global.System.Data.DataColumn("Codigo_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Marca)
            Me.columnCodigo_TipoArticulo = New Global.System.Data.DataColumn("Codigo_TipoArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_TipoArticulo)
            Me.columnCoste_PMC_Unitario = New Global.System.Data.DataColumn("Coste_PMC_Unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_PMC_Unitario)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            ' Passing true makes this constraint the primary key on Serie, Num_Albaran, Linea.
            ' Adding ("A", 1001, 3) twice is rejected, while ("A", 1001, 4) is accepted as a
            ' different line of the same number.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Albaran, Me.columnLinea}, true))
            ' Rows with a null in any column marked AllowDBNull false are rejected. Only
            ' CodFamilia, CodSubfamilia, Descripcion, Codigo_Marca and Codigo_TipoArticulo may be
            ' null, so every row needs Fecha_Factura, Numero_Factura and Serie_Factura values
            ' whatever Facturado holds.
            Me.columnSerie.AllowDBNull = false
            ' Assigning a string longer than MaxLength throws an ArgumentException rather than
            ' truncating; Serie and Serie_Factura allow 6 characters and Descripcion 40.
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnArticulo.AllowDBNull = false
            Me.columnUnidades.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnFacturado.AllowDBNull = false
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnNumero_Factura.AllowDBNull = false
            Me.columnSerie_Factura.AllowDBNull = false
            Me.columnSerie_Factura.MaxLength = 6
            Me.columnDescripcion.MaxLength = 40
            Me.columnPorcen_Iva.AllowDBNull = false
            Me.columnPorcen_Recargo.AllowDBNull = false
            Me.columnIva_Incluidor_Venta.AllowDBNull = false
            Me.columnTotal_Beneficio_UPC.AllowDBNull = false
            Me.columnTotal_Beneficio_PMC.AllowDBNull = false
            Me.columnCoste_PMC_Unitario.AllowDBNull = false
            Me.columnFecha_Albaran.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVistaConsumosGestionRow() As VistaConsumosGestionRow
            ' Returns a detached row with defaults; it belongs to no Rows collection until it is
            ' passed to AddVistaConsumosGestionRow, and the non-null columns must be filled before
            ' then.
            Return CType(Me.NewRow,VistaConsumosGestionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which is what makes every row of the table a
            ' VistaConsumosGestionRow.
            Return New VistaConsumosGestionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table produces.
            Return GetType(VistaConsumosGestionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the standard RowChanged event see the
            ' change before the typed handlers do; the Nothing check skips building event
            ' arguments when no typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.VistaConsumosGestionRowChangedEvent) Is Nothing) Then
                RaiseEvent VistaConsumosGestionRowChanged(Me, New VistaConsumosGestionRowChangeEvent(CType(e.Row,VistaConsumosGestionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the change about to be applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.VistaConsumosGestionRowChangingEvent) Is Nothing) Then
                RaiseEvent VistaConsumosGestionRowChanging(Me, New VistaConsumosGestionRowChangeEvent(CType(e.Row,VistaConsumosGestionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers reading its current
            ' values get a DeletedRowInaccessibleException; they must read the Original version
            ' instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.VistaConsumosGestionRowDeletedEvent) Is Nothing) Then
                RaiseEvent VistaConsumosGestionRowDeleted(Me, New VistaConsumosGestionRowChangeEvent(CType(e.Row,VistaConsumosGestionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's current values are still
            ' readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.VistaConsumosGestionRowDeletingEvent) Is Nothing) Then
                RaiseEvent VistaConsumosGestionRowDeleting(Me, New VistaConsumosGestionRowChangeEvent(CType(e.Row,VistaConsumosGestionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveVistaConsumosGestionRow(ByVal row As VistaConsumosGestionRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so it will not show up in GetChanges or be sent to a data source as a deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes this table to XML serialization as a complex type whose content is any XML
            ' Schema element followed by a diffgram element, tagged with fixed namespace and
            ' table-type attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This DataSet instance is used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsAlbaranesGestion = New DsAlbaranesGestion()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace
            ' (MaxOccurs Decimal.MaxValue means unbounded), each validated only when a definition
            ' is available.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The diffgram wildcard keeps the default MaxOccurs of 1 and sets MinOccurs to 1, so
            ' exactly one diffgram element is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values let a reader match the XML to this DataSet's namespace and to
            ' this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VistaConsumosGestionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Several schemas may share one target namespace, so the code compares full contents
            ' before adding one, to avoid registering a duplicate.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's own schema is written once to s1 and compared against every
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that the previous schema's bytes
                        ' cannot distort the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap filter; only then are the bytes compared.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while their bytes match. With two 500-byte
                            ' schemas differing at the 120th byte, the loop stops with s1.Position
                            ' at 120, which is not the end, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and the type is returned without adding it
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally runs on the early Return as well, so both streams are closed on
                    ' every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace has no schemas in the set or none matches byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VistaPlusAlbaranesPorClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaPlusAlbaranesPorClienteRow)
        
        ''' <summary>
        ''' Cached column references for the second table, set by InitClass when the schema is built
        ''' and by InitVars after deserialization, and returned unchanged by the *Column properties
        ''' below.
        ''' </summary>
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        
        Private columnFacturado As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCodigo_Marca As Global.System.Data.DataColumn
        
        Private columnCodFamilia As Global.System.Data.DataColumn
        
        Private columnCodSubfamilia As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Albaran As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before initialization so that the columns built by InitClass belong
            ' to a table that already has its final name.
            Me.TableName = "VistaPlusAlbaranesPorCliente"
            ' BeginInit and EndInit bracket InitClass so that the table's column and constraint
            ' setup is applied together when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies table-level settings from an existing table, which must belong to a DataSet
            ' because its DataSet properties are read below.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values; otherwise the new table keeps its own defaults. Locales are
            ' compared through their culture names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, so InitVars
            ' only re-binds the cached fields by name; running InitClass here would try to add
            ' columns that already exist.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                ' Each *Column property returns the cached field as is, so it gives Nothing if
                ' InitClass or InitVars has not bound that column yet.
                Return Me.columnCodigo_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Codigo_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property
        
    End Class
    
End Class
