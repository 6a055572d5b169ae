Option Strict Off
Option Explicit On

Partial Public Class DsFacturasC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasC_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasC_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnN_FRA = New Global.System.Data.DataColumn("N_FRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_FRA)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnFecha_FRA_Prov = New Global.System.Data.DataColumn("Fecha_FRA_Prov", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_FRA_Prov)
            Me.columnFecha_Recepcion = New Global.System.Data.DataColumn("Fecha_Recepcion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Recepcion)
            Me.columnN_FRA_Proveedor = New Global.System.Data.DataColumn("N_FRA_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_FRA_Proveedor)
            Me.columnForma_De_Pago = New Global.System.Data.DataColumn("Forma_De_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_De_Pago)
            Me.columnTotal_Base = New Global.System.Data.DataColumn("Total_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base)
            Me.columnTotal_IVA = New Global.System.Data.DataColumn("Total_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA)
            Me.columnTotal_RE = New Global.System.Data.DataColumn("Total_RE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE)
            Me.columnTotal_Factura = New Global.System.Data.DataColumn("Total_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Factura)
            Me.columnImporte_Total = New Global.System.Data.DataColumn("Importe_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Total)
            Me.columnDto_Por = New Global.System.Data.DataColumn("Dto_Por", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Por)
            Me.columnImporte_Dto = New Global.System.Data.DataColumn("Importe_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Dto)
            Me.columnDto_Por_PP = New Global.System.Data.DataColumn("Dto_Por_PP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Por_PP)
            Me.columnImporte_Dto_PP = New Global.System.Data.DataColumn("Importe_Dto_PP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Dto_PP)
            Me.columnFinanciacion_Por = New Global.System.Data.DataColumn("Financiacion_Por", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanciacion_Por)
            Me.columnImporte_Financiacion = New Global.System.Data.DataColumn("Importe_Financiacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Financiacion)
            Me.columnBase_1 = New Global.System.Data.DataColumn("Base_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_1)
            Me.columnBase_2 = New Global.System.Data.DataColumn("Base_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_2)
            Me.columnBase_3 = New Global.System.Data.DataColumn("Base_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_3)
            Me.columnBase_4 = New Global.System.Data.DataColumn("Base_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_4)
            Me.columnBase_5 = New Global.System.Data.DataColumn("Base_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_5)
            Me.columnIVA_Por_1 = New Global.System.Data.DataColumn("IVA_Por_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Por_1)
            Me.columnIVA_Por_2 = New Global.System.Data.DataColumn("IVA_Por_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Por_2)
            Me.columnIVA_Por_3 = New Global.System.Data.DataColumn("IVA_Por_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Por_3)
            Me.columnIVA_Por_4 = New Global.System.Data.DataColumn("IVA_Por_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Por_4)
            Me.columnIVA_Por_5 = New Global.System.Data.DataColumn("IVA_Por_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Por_5)
            Me.columnCuota_1 = New Global.System.Data.DataColumn("Cuota_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuota_1)
            Me.columnCuota_2 = New Global.System.Data.DataColumn("Cuota_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuota_2)
            Me.columnCuota_3 = New Global.System.Data.DataColumn("Cuota_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuota_3)
            Me.columnCuota_4 = New Global.System.Data.DataColumn("Cuota_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuota_4)
            Me.columnCuota_5 = New Global.System.Data.DataColumn("Cuota_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuota_5)
            Me.columnRE_Por_1 = New Global.System.Data.DataColumn("RE_Por_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_Por_1)
            Me.columnRE_Por_2 = New Global.System.Data.DataColumn("RE_Por_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_Por_2)
            Me.columnRE_Por_3 = New Global.System.Data.DataColumn("RE_Por_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_Por_3)
            Me.columnRE_Por_4 = New Global.System.Data.DataColumn("RE_Por_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_Por_4)
            Me.columnRE_Por_5 = New Global.System.Data.DataColumn("RE_Por_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_Por_5)
            Me.columnRE_1 = New Global.System.Data.DataColumn("RE_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_1)
            Me.columnRE_2 = New Global.System.Data.DataColumn("RE_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_2)
            Me.columnRE_3 = New Global.System.Data.DataColumn("RE_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_3)
            Me.columnRE_4 = New Global.System.Data.DataColumn("RE_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_4)
            Me.columnRE_5 = New Global.System.Data.DataColumn("RE_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRE_5)
            Me.columnTraspa_Comunic = New Global.System.Data.DataColumn("Traspa_Comunic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspa_Comunic)
            Me.columnFecha_Trasp_Com = New Global.System.Data.DataColumn("Fecha_Trasp_Com", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Com)
            Me.columnNombre_Proveedor = New Global.System.Data.DataColumn("Nombre_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Proveedor)
            Me.columnFactura_Pagada = New Global.System.Data.DataColumn("Factura_Pagada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura_Pagada)
            Me.columnImporte_Pendiente = New Global.System.Data.DataColumn("Importe_Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pendiente)
            Me.columnFechaModifTotales = New Global.System.Data.DataColumn("FechaModifTotales", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaModifTotales)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnN_FRA}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnN_FRA.AllowDBNull = false
            Me.columnCod_Proveedor.AllowDBNull = false
            Me.columnFecha_FRA_Prov.AllowDBNull = false
            Me.columnFecha_Recepcion.AllowDBNull = false
            Me.columnN_FRA_Proveedor.AllowDBNull = false
            Me.columnN_FRA_Proveedor.MaxLength = 15
            Me.columnForma_De_Pago.AllowDBNull = false
            Me.columnTotal_Base.AllowDBNull = false
            Me.columnTotal_IVA.AllowDBNull = false
            Me.columnTotal_RE.AllowDBNull = false
            Me.columnTotal_Factura.AllowDBNull = false
            Me.columnImporte_Total.AllowDBNull = false
            Me.columnDto_Por.AllowDBNull = false
            Me.columnImporte_Dto.AllowDBNull = false
            Me.columnDto_Por_PP.AllowDBNull = false
            Me.columnImporte_Dto_PP.AllowDBNull = false
            Me.columnFinanciacion_Por.AllowDBNull = false
            Me.columnImporte_Financiacion.AllowDBNull = false
            Me.columnBase_1.AllowDBNull = false
            Me.columnBase_2.AllowDBNull = false
            Me.columnBase_3.AllowDBNull = false
            Me.columnBase_4.AllowDBNull = false
            Me.columnBase_5.AllowDBNull = false
            Me.columnIVA_Por_1.AllowDBNull = false
            Me.columnIVA_Por_2.AllowDBNull = false
            Me.columnIVA_Por_3.AllowDBNull = false
            Me.columnIVA_Por_4.AllowDBNull = false
            Me.columnIVA_Por_5.AllowDBNull = false
            Me.columnCuota_1.AllowDBNull = false
            Me.columnCuota_2.AllowDBNull = false
            Me.columnCuota_3.AllowDBNull = false
            Me.columnCuota_4.AllowDBNull = false
            Me.columnCuota_5.AllowDBNull = false
            Me.columnRE_Por_1.AllowDBNull = false
            Me.columnRE_Por_2.AllowDBNull = false
            Me.columnRE_Por_3.AllowDBNull = false
            Me.columnRE_Por_4.AllowDBNull = false
            Me.columnRE_Por_5.AllowDBNull = false
            Me.columnRE_1.AllowDBNull = false
            Me.columnRE_2.AllowDBNull = false
            Me.columnRE_3.AllowDBNull = false
            Me.columnRE_4.AllowDBNull = false
            Me.columnRE_5.AllowDBNull = false
            Me.columnTraspa_Comunic.AllowDBNull = false
            Me.columnFecha_Trasp_Com.AllowDBNull = false
            Me.columnNombre_Proveedor.AllowDBNull = false
            Me.columnNombre_Proveedor.MaxLength = 40
            Me.columnFactura_Pagada.AllowDBNull = false
            Me.columnImporte_Pendiente.AllowDBNull = false
            Me.columnFechaModifTotales.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFacturasC_CabeceraRow() As FacturasC_CabeceraRow
            Return CType(Me.NewRow,FacturasC_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasC_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasC_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FacturasC_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent FacturasC_CabeceraRowChanged(Me, New FacturasC_CabeceraRowChangeEvent(CType(e.Row,FacturasC_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FacturasC_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent FacturasC_CabeceraRowChanging(Me, New FacturasC_CabeceraRowChangeEvent(CType(e.Row,FacturasC_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FacturasC_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent FacturasC_CabeceraRowDeleted(Me, New FacturasC_CabeceraRowChangeEvent(CType(e.Row,FacturasC_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FacturasC_CabeceraRowDeletingEvent) Is Nothing) Then
                RaiseEvent FacturasC_CabeceraRowDeleting(Me, New FacturasC_CabeceraRowChangeEvent(CType(e.Row,FacturasC_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFacturasC_CabeceraRow(ByVal row As FacturasC_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsFacturasC = New DsFacturasC()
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
            attribute2.FixedValue = "FacturasC_CabeceraDataTable"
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
    Partial Public Class FacturasC_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasC_LineasRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnN_FRA As Global.System.Data.DataColumn
        
        Private columnN_Linea As Global.System.Data.DataColumn
        
        Private columnCod_Albaran As Global.System.Data.DataColumn
        
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        
        Private columnN_Albaran_Prov As Global.System.Data.DataColumn
        
        Private columnFecha_Entrega As Global.System.Data.DataColumn
        
        Private columnTotal_Base As Global.System.Data.DataColumn
        
        Private columnTotal_IVA As Global.System.Data.DataColumn
        
        Private columnTotal_RE As Global.System.Data.DataColumn
        
        Private columnTotal_Albaran As Global.System.Data.DataColumn
        
        Private columnBase_1 As Global.System.Data.DataColumn
        
        Private columnBase_2 As Global.System.Data.DataColumn
        
        Private columnBase_3 As Global.System.Data.DataColumn
        
        Private columnBase_4 As Global.System.Data.DataColumn
        
        Private columnBase_5 As Global.System.Data.DataColumn
        
        Private columnIVA_Por_1 As Global.System.Data.DataColumn
        
        Private columnIVA_Por_2 As Global.System.Data.DataColumn
        
        Private columnIVA_Por_3 As Global.System.Data.DataColumn
        
        Private columnIVA_Por_4 As Global.System.Data.DataColumn
        
        Private columnIVA_Por_5 As Global.System.Data.DataColumn
        
        Private columnRE_Por_1 As Global.System.Data.DataColumn
        
        Private columnRE_Por_2 As Global.System.Data.DataColumn
        
        Private columnRE_Por_3 As Global.System.Data.DataColumn
        
        Private columnRE_Por_4 As Global.System.Data.DataColumn
        
        Private columnRE_Por_5 As Global.System.Data.DataColumn
        
        Private columnSerie_Original As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasC_Lineas"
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
        Public ReadOnly Property N_FRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_FRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property N_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Linea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Albaran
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
        Public ReadOnly Property N_Albaran_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Albaran_Prov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Albaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Base_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Base_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Base_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Base_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Base_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IVA_Por_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IVA_Por_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IVA_Por_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IVA_Por_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IVA_Por_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RE_Por_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RE_Por_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasC_LineasRowChanging As FacturasC_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasC_LineasRowChanged As FacturasC_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasC_LineasRowDeleting As FacturasC_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasC_LineasRowDeleted As FacturasC_LineasRowChangeEventHandler
        
    End Class
    
End Class
