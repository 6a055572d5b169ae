Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Articulos_StockDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_StockRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodigo_Almacen As Global.System.Data.DataColumn
        
        Private columnStock_Minimo As Global.System.Data.DataColumn
        
        Private columnStock_Maximo As Global.System.Data.DataColumn
        
        Private columnUds_Iniciales As Global.System.Data.DataColumn
        
        Private columnUds_Compras As Global.System.Data.DataColumn
        
        Private columnUds_Ventas As Global.System.Data.DataColumn
        
        Private columnStock_Actual As Global.System.Data.DataColumn
        
        Private columnUds_Regularizacion_In As Global.System.Data.DataColumn
        
        Private columnUds_Regularizacion_Out As Global.System.Data.DataColumn
        
        Private columnUds_Traspaso_In As Global.System.Data.DataColumn
        
        Private columnUds_Traspaso_Out As Global.System.Data.DataColumn
        
        Private columnUds_Fabricacion_In As Global.System.Data.DataColumn
        
        Private columnUds_Fabricacion_Out As Global.System.Data.DataColumn
        
        Private columnImporte_Inicial As Global.System.Data.DataColumn
        
        Private columnImporte_Compras As Global.System.Data.DataColumn
        
        Private columnPMC As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnUltimaFechaUPC As Global.System.Data.DataColumn
        
        Private columnUDto As Global.System.Data.DataColumn
        
        Private columnImporte_Traspasos As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_StockRowChanging As Articulos_StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_StockRowChanged As Articulos_StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_StockRowDeleting As Articulos_StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_StockRowDeleted As Articulos_StockRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddArticulos_StockRow(ByVal row As Articulos_StockRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddArticulos_StockRow(ByVal parentArticulosRowByFK_Articulos_Stock_Articulos As ArticulosRow, ByVal Linea As Decimal, ByVal Codigo_Almacen As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Uds_Iniciales As Decimal, ByVal Uds_Compras As Decimal, ByVal Uds_Ventas As Decimal, ByVal Stock_Actual As Decimal, ByVal Uds_Regularizacion_In As Decimal, ByVal Uds_Regularizacion_Out As Decimal, ByVal Uds_Traspaso_In As Decimal, ByVal Uds_Traspaso_Out As Decimal, ByVal Uds_Fabricacion_In As Decimal, ByVal Uds_Fabricacion_Out As Decimal, ByVal Importe_Inicial As Decimal, ByVal Importe_Compras As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UltimaFechaUPC As Date, ByVal UDto As Decimal, ByVal Importe_Traspasos As Decimal) As Articulos_StockRow
            Dim rowArticulos_StockRow As Articulos_StockRow = CType(Me.NewRow,Articulos_StockRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Codigo_Almacen, Stock_Minimo, Stock_Maximo, Uds_Iniciales, Uds_Compras, Uds_Ventas, Stock_Actual, Uds_Regularizacion_In, Uds_Regularizacion_Out, Uds_Traspaso_In, Uds_Traspaso_Out, Uds_Fabricacion_In, Uds_Fabricacion_Out, Importe_Inicial, Importe_Compras, PMC, UPC, UltimaFechaUPC, UDto, Importe_Traspasos}
            If (Not (parentArticulosRowByFK_Articulos_Stock_Articulos) Is Nothing) Then
                columnValuesArray(0) = parentArticulosRowByFK_Articulos_Stock_Articulos(0)
            End If
            rowArticulos_StockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulos_StockRow)
            Return rowArticulos_StockRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Articulos_StockRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Articulos_StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Articulos_StockDataTable = CType(MyBase.Clone,Articulos_StockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Articulos_StockDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Almacen = MyBase.Columns("Codigo_Almacen")
            Me.columnStock_Minimo = MyBase.Columns("Stock_Minimo")
            Me.columnStock_Maximo = MyBase.Columns("Stock_Maximo")
            Me.columnUds_Iniciales = MyBase.Columns("Uds_Iniciales")
            Me.columnUds_Compras = MyBase.Columns("Uds_Compras")
            Me.columnUds_Ventas = MyBase.Columns("Uds_Ventas")
            Me.columnStock_Actual = MyBase.Columns("Stock_Actual")
            Me.columnUds_Regularizacion_In = MyBase.Columns("Uds_Regularizacion_In")
            Me.columnUds_Regularizacion_Out = MyBase.Columns("Uds_Regularizacion_Out")
            Me.columnUds_Traspaso_In = MyBase.Columns("Uds_Traspaso_In")
            Me.columnUds_Traspaso_Out = MyBase.Columns("Uds_Traspaso_Out")
            Me.columnUds_Fabricacion_In = MyBase.Columns("Uds_Fabricacion_In")
            Me.columnUds_Fabricacion_Out = MyBase.Columns("Uds_Fabricacion_Out")
            Me.columnImporte_Inicial = MyBase.Columns("Importe_Inicial")
            Me.columnImporte_Compras = MyBase.Columns("Importe_Compras")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnUltimaFechaUPC = MyBase.Columns("UltimaFechaUPC")
            Me.columnUDto = MyBase.Columns("UDto")
            Me.columnImporte_Traspasos = MyBase.Columns("Importe_Traspasos")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Almacen = New Global.System.Data.DataColumn("Codigo_Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Almacen)
            Me.columnStock_Minimo = New Global.System.Data.DataColumn("Stock_Minimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Minimo)
            Me.columnStock_Maximo = New Global.System.Data.DataColumn("Stock_Maximo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Maximo)
            Me.columnUds_Iniciales = New Global.System.Data.DataColumn("Uds_Iniciales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Iniciales)
            Me.columnUds_Compras = New Global.System.Data.DataColumn("Uds_Compras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Compras)
            Me.columnUds_Ventas = New Global.System.Data.DataColumn("Uds_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Ventas)
            Me.columnStock_Actual = New Global.System.Data.DataColumn("Stock_Actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Actual)
            Me.columnUds_Regularizacion_In = New Global.System.Data.DataColumn("Uds_Regularizacion_In", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Regularizacion_In)
            Me.columnUds_Regularizacion_Out = New Global.System.Data.DataColumn("Uds_Regularizacion_Out", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Regularizacion_Out)
            Me.columnUds_Traspaso_In = New Global.System.Data.DataColumn("Uds_Traspaso_In", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Traspaso_In)
            Me.columnUds_Traspaso_Out = New Global.System.Data.DataColumn("Uds_Traspaso_Out", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Traspaso_Out)
            Me.columnUds_Fabricacion_In = New Global.System.Data.DataColumn("Uds_Fabricacion_In", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Fabricacion_In)
            Me.columnUds_Fabricacion_Out = New Global.System.Data.DataColumn("Uds_Fabricacion_Out", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Fabricacion_Out)
            Me.columnImporte_Inicial = New Global.System.Data.DataColumn("Importe_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Inicial)
            Me.columnImporte_Compras = New Global.System.Data.DataColumn("Importe_Compras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Compras)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnUltimaFechaUPC = New Global.System.Data.DataColumn("UltimaFechaUPC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaFechaUPC)
            Me.columnUDto = New Global.System.Data.DataColumn("UDto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDto)
            Me.columnImporte_Traspasos = New Global.System.Data.DataColumn("Importe_Traspasos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Traspasos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnCodigo_Almacen.AllowDBNull = false
            Me.columnStock_Minimo.AllowDBNull = false
            Me.columnStock_Maximo.AllowDBNull = false
            Me.columnUds_Iniciales.AllowDBNull = false
            Me.columnUds_Compras.AllowDBNull = false
            Me.columnUds_Ventas.AllowDBNull = false
            Me.columnStock_Actual.AllowDBNull = false
            Me.columnUds_Regularizacion_In.AllowDBNull = false
            Me.columnUds_Regularizacion_Out.AllowDBNull = false
            Me.columnUds_Traspaso_In.AllowDBNull = false
            Me.columnUds_Traspaso_Out.AllowDBNull = false
            Me.columnUds_Fabricacion_In.AllowDBNull = false
            Me.columnUds_Fabricacion_Out.AllowDBNull = false
            Me.columnImporte_Inicial.AllowDBNull = false
            Me.columnImporte_Compras.AllowDBNull = false
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnUltimaFechaUPC.AllowDBNull = false
            Me.columnUDto.AllowDBNull = false
            Me.columnImporte_Traspasos.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewArticulos_StockRow() As Articulos_StockRow
            Return CType(Me.NewRow,Articulos_StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articulos_StockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articulos_StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articulos_StockRowChanged(Me, New Articulos_StockRowChangeEvent(CType(e.Row,Articulos_StockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articulos_StockRowChanging(Me, New Articulos_StockRowChangeEvent(CType(e.Row,Articulos_StockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articulos_StockRowDeleted(Me, New Articulos_StockRowChangeEvent(CType(e.Row,Articulos_StockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articulos_StockRowDeleting(Me, New Articulos_StockRowChangeEvent(CType(e.Row,Articulos_StockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveArticulos_StockRow(ByVal row As Articulos_StockRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsArticulos = New DsArticulos()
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
            attribute2.FixedValue = "Articulos_StockDataTable"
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
    Partial Public Class Articulos_PreciosPactadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_PreciosPactadosRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodigo_Proveedor As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto As Global.System.Data.DataColumn
        
        Private columnUds_Regaladas As Global.System.Data.DataColumn
        
        Private columnIntervalo_Uds_Regaladas As Global.System.Data.DataColumn
        
        Private columnFecha_Inicial As Global.System.Data.DataColumn
        
        Private columnFecha_Final As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos_PreciosPactados"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Codigo_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Proveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Uds_RegaladasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Regaladas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Intervalo_Uds_RegaladasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo_Uds_Regaladas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property
        
    End Class
    
End Class
