Partial Public Class DsFacturasC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasC_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasC_LineasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RE_Por_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RE_Por_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RE_Por_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Serie_OriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Original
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasC_LineasRow
            Get
                Return CType(Me.Rows(index),FacturasC_LineasRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFacturasC_LineasRow(ByVal row As FacturasC_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFacturasC_LineasRow( _
                    ByVal Serie As String,  _
                    ByVal N_FRA As Decimal,  _
                    ByVal N_Linea As Decimal,  _
                    ByVal Cod_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal N_Albaran_Prov As String,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Base_1 As Decimal,  _
                    ByVal Base_2 As Decimal,  _
                    ByVal Base_3 As Decimal,  _
                    ByVal Base_4 As Decimal,  _
                    ByVal Base_5 As Decimal,  _
                    ByVal IVA_Por_1 As Decimal,  _
                    ByVal IVA_Por_2 As Decimal,  _
                    ByVal IVA_Por_3 As Decimal,  _
                    ByVal IVA_Por_4 As Decimal,  _
                    ByVal IVA_Por_5 As Decimal,  _
                    ByVal RE_Por_1 As Decimal,  _
                    ByVal RE_Por_2 As Decimal,  _
                    ByVal RE_Por_3 As Decimal,  _
                    ByVal RE_Por_4 As Decimal,  _
                    ByVal RE_Por_5 As Decimal,  _
                    ByVal Serie_Original As String) As FacturasC_LineasRow
            Dim rowFacturasC_LineasRow As FacturasC_LineasRow = CType(Me.NewRow,FacturasC_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Serie, N_FRA, N_Linea, Cod_Albaran, Fecha_Albaran, N_Albaran_Prov, Fecha_Entrega, Total_Base, Total_IVA, Total_RE, Total_Albaran, Base_1, Base_2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5, RE_Por_1, RE_Por_2, RE_Por_3, RE_Por_4, RE_Por_5, Serie_Original}
            rowFacturasC_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasC_LineasRow)
            Return rowFacturasC_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieN_FRAN_Linea(ByVal Serie As String, ByVal N_FRA As Decimal, ByVal N_Linea As Decimal) As FacturasC_LineasRow
            Return CType(Me.Rows.Find(New Object() {Serie, N_FRA, N_Linea}),FacturasC_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasC_LineasDataTable = CType(MyBase.Clone,FacturasC_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasC_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnN_FRA = MyBase.Columns("N_FRA")
            Me.columnN_Linea = MyBase.Columns("N_Linea")
            Me.columnCod_Albaran = MyBase.Columns("Cod_Albaran")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnN_Albaran_Prov = MyBase.Columns("N_Albaran_Prov")
            Me.columnFecha_Entrega = MyBase.Columns("Fecha_Entrega")
            Me.columnTotal_Base = MyBase.Columns("Total_Base")
            Me.columnTotal_IVA = MyBase.Columns("Total_IVA")
            Me.columnTotal_RE = MyBase.Columns("Total_RE")
            Me.columnTotal_Albaran = MyBase.Columns("Total_Albaran")
            Me.columnBase_1 = MyBase.Columns("Base_1")
            Me.columnBase_2 = MyBase.Columns("Base_2")
            Me.columnBase_3 = MyBase.Columns("Base_3")
            Me.columnBase_4 = MyBase.Columns("Base_4")
            Me.columnBase_5 = MyBase.Columns("Base_5")
            Me.columnIVA_Por_1 = MyBase.Columns("IVA_Por_1")
            Me.columnIVA_Por_2 = MyBase.Columns("IVA_Por_2")
            Me.columnIVA_Por_3 = MyBase.Columns("IVA_Por_3")
            Me.columnIVA_Por_4 = MyBase.Columns("IVA_Por_4")
            Me.columnIVA_Por_5 = MyBase.Columns("IVA_Por_5")
            Me.columnRE_Por_1 = MyBase.Columns("RE_Por_1")
            Me.columnRE_Por_2 = MyBase.Columns("RE_Por_2")
            Me.columnRE_Por_3 = MyBase.Columns("RE_Por_3")
            Me.columnRE_Por_4 = MyBase.Columns("RE_Por_4")
            Me.columnRE_Por_5 = MyBase.Columns("RE_Por_5")
            Me.columnSerie_Original = MyBase.Columns("Serie_Original")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnN_FRA = New Global.System.Data.DataColumn("N_FRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_FRA)
            Me.columnN_Linea = New Global.System.Data.DataColumn("N_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Linea)
            Me.columnCod_Albaran = New Global.System.Data.DataColumn("Cod_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Albaran)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnN_Albaran_Prov = New Global.System.Data.DataColumn("N_Albaran_Prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Albaran_Prov)
            Me.columnFecha_Entrega = New Global.System.Data.DataColumn("Fecha_Entrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrega)
            Me.columnTotal_Base = New Global.System.Data.DataColumn("Total_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base)
            Me.columnTotal_IVA = New Global.System.Data.DataColumn("Total_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA)
            Me.columnTotal_RE = New Global.System.Data.DataColumn("Total_RE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE)
            Me.columnTotal_Albaran = New Global.System.Data.DataColumn("Total_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Albaran)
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
            Me.columnSerie_Original = New Global.System.Data.DataColumn("Serie_Original", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Original)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnN_FRA, Me.columnN_Linea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnN_FRA.AllowDBNull = false
            Me.columnN_Linea.AllowDBNull = false
            Me.columnCod_Albaran.AllowDBNull = false
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnN_Albaran_Prov.AllowDBNull = false
            Me.columnN_Albaran_Prov.MaxLength = 15
            Me.columnFecha_Entrega.AllowDBNull = false
            Me.columnTotal_Base.AllowDBNull = false
            Me.columnTotal_IVA.AllowDBNull = false
            Me.columnTotal_RE.AllowDBNull = false
            Me.columnTotal_Albaran.AllowDBNull = false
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
            Me.columnRE_Por_1.AllowDBNull = false
            Me.columnRE_Por_2.AllowDBNull = false
            Me.columnRE_Por_3.AllowDBNull = false
            Me.columnRE_Por_4.AllowDBNull = false
            Me.columnRE_Por_5.AllowDBNull = false
            Me.columnSerie_Original.AllowDBNull = false
            Me.columnSerie_Original.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFacturasC_LineasRow() As FacturasC_LineasRow
            Return CType(Me.NewRow,FacturasC_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasC_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasC_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FacturasC_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent FacturasC_LineasRowChanged(Me, New FacturasC_LineasRowChangeEvent(CType(e.Row,FacturasC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FacturasC_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent FacturasC_LineasRowChanging(Me, New FacturasC_LineasRowChangeEvent(CType(e.Row,FacturasC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FacturasC_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent FacturasC_LineasRowDeleted(Me, New FacturasC_LineasRowChangeEvent(CType(e.Row,FacturasC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FacturasC_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent FacturasC_LineasRowDeleting(Me, New FacturasC_LineasRowChangeEvent(CType(e.Row,FacturasC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFacturasC_LineasRow(ByVal row As FacturasC_LineasRow)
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
            attribute2.FixedValue = "FacturasC_LineasDataTable"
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
    Partial Public Class FacturasC_VtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasC_VtosRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnN_FRA As Global.System.Data.DataColumn
        
        Private columnN_Linea As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnTransferencia As Global.System.Data.DataColumn
        
        Private columnMedio_De_Pago As Global.System.Data.DataColumn
        
        Private columnDesc_MedioPago As Global.System.Data.DataColumn
        
        Private columnNum_Transferencia As Global.System.Data.DataColumn
        
        Private columnPagado As Global.System.Data.DataColumn
        
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        
        Private columnFecha_Pago As Global.System.Data.DataColumn
        
        Private columnCuenta_Bancaria As Global.System.Data.DataColumn
        
        Private columnDevolucion As Global.System.Data.DataColumn
        
        Private columnComentario_Devolucion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasC_Vtos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
