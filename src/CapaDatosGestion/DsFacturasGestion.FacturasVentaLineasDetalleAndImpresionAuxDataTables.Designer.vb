Option Strict Off
Option Explicit On

Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasVentaLineasDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaLineasDetalleRow)
        
        Private columnSerie_Factura As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Albaran As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnNombre_Almacen As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnNum_Lote As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        Private columnDto2 As Global.System.Data.DataColumn
        
        Private columnPunto_Verde As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        
        Private columnNombre_Representante As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        
        Private columnImporte_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnPorcen_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnObservaciones_Factur As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVentaLineasDetalleRowDeleting As FacturasVentaLineasDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVentaLineasDetalleRowDeleted As FacturasVentaLineasDetalleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFacturasVentaLineasDetalleRow(ByVal row As FacturasVentaLineasDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFacturasVentaLineasDetalleRow( _
                    ByVal Serie_Factura As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Nombre_Almacen As String,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Num_Lote As String,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Porcen_Iva As Decimal,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Representante As Decimal,  _
                    ByVal Iva As Decimal,  _
                    ByVal Porcen_Recargo As Decimal,  _
                    ByVal Importe_Punto_Verde As Decimal,  _
                    ByVal Porcen_Punto_Verde As Decimal,  _
                    ByVal Observaciones_Factur As String) As FacturasVentaLineasDetalleRow
            Dim rowFacturasVentaLineasDetalleRow As FacturasVentaLineasDetalleRow = CType(Me.NewRow,FacturasVentaLineasDetalleRow)
            Dim columnValuesArray() As Object = New Object() {Serie_Factura, Num_Factura, Fecha_Factura, Codigo_Cliente, Serie, Num_Albaran, Linea, Almacen, Nombre_Almacen, Articulo, Descripcion, Unidades, Num_Lote, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Nombre_Representante, Representante, Iva, Porcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, Observaciones_Factur}
            rowFacturasVentaLineasDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasVentaLineasDetalleRow)
            Return rowFacturasVentaLineasDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVentaLineasDetalleDataTable = CType(MyBase.Clone,FacturasVentaLineasDetalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVentaLineasDetalleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie_Factura = MyBase.Columns("Serie_Factura")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnNombre_Almacen = MyBase.Columns("Nombre_Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnNum_Lote = MyBase.Columns("Num_Lote")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnPunto_Verde = MyBase.Columns("Punto_Verde")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnImporte_Punto_Verde = MyBase.Columns("Importe_Punto_Verde")
            Me.columnPorcen_Punto_Verde = MyBase.Columns("Porcen_Punto_Verde")
            Me.columnObservaciones_Factur = MyBase.Columns("Observaciones_Factur")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie_Factura = New Global.System.Data.DataColumn("Serie_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Factura)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnNombre_Almacen = New Global.System.Data.DataColumn("Nombre_Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Almacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnNum_Lote = New Global.System.Data.DataColumn("Num_Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Lote)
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
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnImporte_Punto_Verde = New Global.System.Data.DataColumn("Importe_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Punto_Verde)
            Me.columnPorcen_Punto_Verde = New Global.System.Data.DataColumn("Porcen_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Punto_Verde)
            Me.columnObservaciones_Factur = New Global.System.Data.DataColumn("Observaciones_Factur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones_Factur)
            Me.columnSerie_Factura.AllowDBNull = false
            Me.columnSerie_Factura.MaxLength = 6
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnNombre_Almacen.AllowDBNull = false
            Me.columnNombre_Almacen.MaxLength = 40
            Me.columnArticulo.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 55
            Me.columnUnidades.AllowDBNull = false
            Me.columnNum_Lote.AllowDBNull = false
            Me.columnNum_Lote.MaxLength = 20
            Me.columnPrecio.AllowDBNull = false
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnPunto_Verde.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnPorcen_Iva.AllowDBNull = false
            Me.columnNombre_Representante.AllowDBNull = false
            Me.columnNombre_Representante.MaxLength = 40
            Me.columnRepresentante.AllowDBNull = false
            Me.columnIva.AllowDBNull = false
            Me.columnPorcen_Recargo.AllowDBNull = false
            Me.columnImporte_Punto_Verde.AllowDBNull = false
            Me.columnPorcen_Punto_Verde.AllowDBNull = false
            Me.columnObservaciones_Factur.MaxLength = 600
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFacturasVentaLineasDetalleRow() As FacturasVentaLineasDetalleRow
            Return CType(Me.NewRow,FacturasVentaLineasDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVentaLineasDetalleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVentaLineasDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FacturasVentaLineasDetalleRowChangedEvent) Is Nothing) Then
                RaiseEvent FacturasVentaLineasDetalleRowChanged(Me, New FacturasVentaLineasDetalleRowChangeEvent(CType(e.Row,FacturasVentaLineasDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FacturasVentaLineasDetalleRowChangingEvent) Is Nothing) Then
                RaiseEvent FacturasVentaLineasDetalleRowChanging(Me, New FacturasVentaLineasDetalleRowChangeEvent(CType(e.Row,FacturasVentaLineasDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FacturasVentaLineasDetalleRowDeletedEvent) Is Nothing) Then
                RaiseEvent FacturasVentaLineasDetalleRowDeleted(Me, New FacturasVentaLineasDetalleRowChangeEvent(CType(e.Row,FacturasVentaLineasDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FacturasVentaLineasDetalleRowDeletingEvent) Is Nothing) Then
                RaiseEvent FacturasVentaLineasDetalleRowDeleting(Me, New FacturasVentaLineasDetalleRowChangeEvent(CType(e.Row,FacturasVentaLineasDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFacturasVentaLineasDetalleRow(ByVal row As FacturasVentaLineasDetalleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsFacturasGestion = New DsFacturasGestion()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FacturasVentaLineasDetalleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FacturasVentaImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaImpresionAuxRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnFP_Descripcion As Global.System.Data.DataColumn
        
        Private columnTipo_Remesa_Descripcion As Global.System.Data.DataColumn
        
        Private columnCliente_CCC_Mascara As Global.System.Data.DataColumn
        
        Private columnCliente_CCC As Global.System.Data.DataColumn
        
        Private columnCliente_PrefijoIBAN As Global.System.Data.DataColumn
        
        Private columnComentario_Repeticion_FacturasVenta As Global.System.Data.DataColumn
        
        Private columnCliente_Pais As Global.System.Data.DataColumn
        
        Private columnCliente_FechaNacimiento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVentaImpresionAux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FP_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_Descripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tipo_Remesa_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Remesa_Descripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cliente_CCC_MascaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_CCC_Mascara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cliente_CCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_CCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cliente_PrefijoIBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_PrefijoIBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Comentario_Repeticion_FacturasVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Repeticion_FacturasVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cliente_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Pais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cliente_FechaNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_FechaNacimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
