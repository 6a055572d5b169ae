Partial Public Class DsStock
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTInventarioRaroDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventarioRaroRow)
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnFamilia As Global.System.Data.DataColumn
        
        Private columnSubfamilia As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUI As Global.System.Data.DataColumn
        
        Private columnImpI As Global.System.Data.DataColumn
        
        Private columnUC As Global.System.Data.DataColumn
        
        Private columnImpC As Global.System.Data.DataColumn
        
        Private columnUVenta As Global.System.Data.DataColumn
        
        Private columnImpVenta As Global.System.Data.DataColumn
        
        Private columnUAlbaV As Global.System.Data.DataColumn
        
        Private columnImpAlbaV As Global.System.Data.DataColumn
        
        Private columnUV As Global.System.Data.DataColumn
        
        Private columnImpV As Global.System.Data.DataColumn
        
        Private columnUTI As Global.System.Data.DataColumn
        
        Private columnImpTI As Global.System.Data.DataColumn
        
        Private columnUTO As Global.System.Data.DataColumn
        
        Private columnImpTO As Global.System.Data.DataColumn
        
        Private columnUT As Global.System.Data.DataColumn
        
        Private columnImpT As Global.System.Data.DataColumn
        
        Private columnURI As Global.System.Data.DataColumn
        
        Private columnImpRI As Global.System.Data.DataColumn
        
        Private columnURO As Global.System.Data.DataColumn
        
        Private columnImpRO As Global.System.Data.DataColumn
        
        Private columnUR As Global.System.Data.DataColumn
        
        Private columnImpR As Global.System.Data.DataColumn
        
        Private columnUTotal As Global.System.Data.DataColumn
        
        Private columnImpTotal As Global.System.Data.DataColumn
        
        Private columnPMC As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTInventarioRaroRowDeleted As DTInventarioRaroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDTInventarioRaroRow(ByVal row As DTInventarioRaroRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDTInventarioRaroRow( _
                    ByVal Almacen As Decimal,  _
                    ByVal Familia As Decimal,  _
                    ByVal Subfamilia As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal UI As Decimal,  _
                    ByVal ImpI As Decimal,  _
                    ByVal UC As Decimal,  _
                    ByVal ImpC As Decimal,  _
                    ByVal UVenta As Decimal,  _
                    ByVal ImpVenta As Decimal,  _
                    ByVal UAlbaV As Decimal,  _
                    ByVal ImpAlbaV As Decimal,  _
                    ByVal UV As Decimal,  _
                    ByVal ImpV As Decimal,  _
                    ByVal UTI As Decimal,  _
                    ByVal ImpTI As Decimal,  _
                    ByVal UTO As Decimal,  _
                    ByVal ImpTO As Decimal,  _
                    ByVal UT As Decimal,  _
                    ByVal ImpT As Decimal,  _
                    ByVal URI As Decimal,  _
                    ByVal ImpRI As Decimal,  _
                    ByVal URO As Decimal,  _
                    ByVal ImpRO As Decimal,  _
                    ByVal UR As Decimal,  _
                    ByVal ImpR As Decimal,  _
                    ByVal UTotal As Decimal,  _
                    ByVal ImpTotal As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal) As DTInventarioRaroRow
            Dim rowDTInventarioRaroRow As DTInventarioRaroRow = CType(Me.NewRow,DTInventarioRaroRow)
            Dim columnValuesArray() As Object = New Object() {Almacen, Familia, Subfamilia, Articulo, Descripcion, UI, ImpI, UC, ImpC, UVenta, ImpVenta, UAlbaV, ImpAlbaV, UV, ImpV, UTI, ImpTI, UTO, ImpTO, UT, ImpT, URI, ImpRI, URO, ImpRO, UR, ImpR, UTotal, ImpTotal, PMC, UPC}
            rowDTInventarioRaroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTInventarioRaroRow)
            Return rowDTInventarioRaroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByArticulo(ByVal Articulo As Decimal) As DTInventarioRaroRow
            Return CType(Me.Rows.Find(New Object() {Articulo}),DTInventarioRaroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTInventarioRaroDataTable = CType(MyBase.Clone,DTInventarioRaroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTInventarioRaroDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnSubfamilia = MyBase.Columns("Subfamilia")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUI = MyBase.Columns("UI")
            Me.columnImpI = MyBase.Columns("ImpI")
            Me.columnUC = MyBase.Columns("UC")
            Me.columnImpC = MyBase.Columns("ImpC")
            Me.columnUVenta = MyBase.Columns("UVenta")
            Me.columnImpVenta = MyBase.Columns("ImpVenta")
            Me.columnUAlbaV = MyBase.Columns("UAlbaV")
            Me.columnImpAlbaV = MyBase.Columns("ImpAlbaV")
            Me.columnUV = MyBase.Columns("UV")
            Me.columnImpV = MyBase.Columns("ImpV")
            Me.columnUTI = MyBase.Columns("UTI")
            Me.columnImpTI = MyBase.Columns("ImpTI")
            Me.columnUTO = MyBase.Columns("UTO")
            Me.columnImpTO = MyBase.Columns("ImpTO")
            Me.columnUT = MyBase.Columns("UT")
            Me.columnImpT = MyBase.Columns("ImpT")
            Me.columnURI = MyBase.Columns("URI")
            Me.columnImpRI = MyBase.Columns("ImpRI")
            Me.columnURO = MyBase.Columns("URO")
            Me.columnImpRO = MyBase.Columns("ImpRO")
            Me.columnUR = MyBase.Columns("UR")
            Me.columnImpR = MyBase.Columns("ImpR")
            Me.columnUTotal = MyBase.Columns("UTotal")
            Me.columnImpTotal = MyBase.Columns("ImpTotal")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnSubfamilia = New Global.System.Data.DataColumn("Subfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfamilia)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUI = New Global.System.Data.DataColumn("UI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUI)
            Me.columnImpI = New Global.System.Data.DataColumn("ImpI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpI)
            Me.columnUC = New Global.System.Data.DataColumn("UC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUC)
            Me.columnImpC = New Global.System.Data.DataColumn("ImpC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpC)
            Me.columnUVenta = New Global.System.Data.DataColumn("UVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUVenta)
            Me.columnImpVenta = New Global.System.Data.DataColumn("ImpVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta)
            Me.columnUAlbaV = New Global.System.Data.DataColumn("UAlbaV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAlbaV)
            Me.columnImpAlbaV = New Global.System.Data.DataColumn("ImpAlbaV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAlbaV)
            Me.columnUV = New Global.System.Data.DataColumn("UV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV)
            Me.columnImpV = New Global.System.Data.DataColumn("ImpV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpV)
            Me.columnUTI = New Global.System.Data.DataColumn("UTI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTI)
            Me.columnImpTI = New Global.System.Data.DataColumn("ImpTI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTI)
            Me.columnUTO = New Global.System.Data.DataColumn("UTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTO)
            Me.columnImpTO = New Global.System.Data.DataColumn("ImpTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTO)
            Me.columnUT = New Global.System.Data.DataColumn("UT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUT)
            Me.columnImpT = New Global.System.Data.DataColumn("ImpT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpT)
            Me.columnURI = New Global.System.Data.DataColumn("URI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURI)
            Me.columnImpRI = New Global.System.Data.DataColumn("ImpRI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRI)
            Me.columnURO = New Global.System.Data.DataColumn("URO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURO)
            Me.columnImpRO = New Global.System.Data.DataColumn("ImpRO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRO)
            Me.columnUR = New Global.System.Data.DataColumn("UR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUR)
            Me.columnImpR = New Global.System.Data.DataColumn("ImpR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpR)
            Me.columnUTotal = New Global.System.Data.DataColumn("UTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTotal)
            Me.columnImpTotal = New Global.System.Data.DataColumn("ImpTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTotal)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo}, true))
            Me.columnAlmacen.AllowDBNull = false
            Me.columnAlmacen.DefaultValue = CType(0,Decimal)
            Me.columnFamilia.AllowDBNull = false
            Me.columnFamilia.DefaultValue = CType(0,Decimal)
            Me.columnSubfamilia.AllowDBNull = false
            Me.columnSubfamilia.DefaultValue = CType(0,Decimal)
            Me.columnArticulo.AllowDBNull = false
            Me.columnArticulo.Unique = true
            Me.columnArticulo.DefaultValue = CType(0,Decimal)
            Me.columnUI.DefaultValue = CType(0,Decimal)
            Me.columnImpI.DefaultValue = CType(0,Decimal)
            Me.columnUC.DefaultValue = CType(0,Decimal)
            Me.columnImpC.DefaultValue = CType(0,Decimal)
            Me.columnUVenta.DefaultValue = CType(0,Decimal)
            Me.columnImpVenta.DefaultValue = CType(0,Decimal)
            Me.columnUAlbaV.DefaultValue = CType(0,Decimal)
            Me.columnImpAlbaV.DefaultValue = CType(0,Decimal)
            Me.columnUV.DefaultValue = CType(0,Decimal)
            Me.columnImpV.DefaultValue = CType(0,Decimal)
            Me.columnUTI.DefaultValue = CType(0,Decimal)
            Me.columnImpTI.DefaultValue = CType(0,Decimal)
            Me.columnUTO.DefaultValue = CType(0,Decimal)
            Me.columnImpTO.DefaultValue = CType(0,Decimal)
            Me.columnUT.DefaultValue = CType(0,Decimal)
            Me.columnImpT.DefaultValue = CType(0,Decimal)
            Me.columnURI.DefaultValue = CType(0,Decimal)
            Me.columnImpRI.DefaultValue = CType(0,Decimal)
            Me.columnURO.DefaultValue = CType(0,Decimal)
            Me.columnImpRO.DefaultValue = CType(0,Decimal)
            Me.columnUR.DefaultValue = CType(0,Decimal)
            Me.columnImpR.DefaultValue = CType(0,Decimal)
            Me.columnUTotal.DefaultValue = CType(0,Decimal)
            Me.columnImpTotal.DefaultValue = CType(0,Decimal)
            Me.columnPMC.DefaultValue = CType(0,Decimal)
            Me.columnUPC.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDTInventarioRaroRow() As DTInventarioRaroRow
            Return CType(Me.NewRow,DTInventarioRaroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTInventarioRaroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTInventarioRaroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTInventarioRaroRowChangedEvent) Is Nothing) Then
                RaiseEvent DTInventarioRaroRowChanged(Me, New DTInventarioRaroRowChangeEvent(CType(e.Row,DTInventarioRaroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTInventarioRaroRowChangingEvent) Is Nothing) Then
                RaiseEvent DTInventarioRaroRowChanging(Me, New DTInventarioRaroRowChangeEvent(CType(e.Row,DTInventarioRaroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTInventarioRaroRowDeletedEvent) Is Nothing) Then
                RaiseEvent DTInventarioRaroRowDeleted(Me, New DTInventarioRaroRowChangeEvent(CType(e.Row,DTInventarioRaroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTInventarioRaroRowDeletingEvent) Is Nothing) Then
                RaiseEvent DTInventarioRaroRowDeleting(Me, New DTInventarioRaroRowChangeEvent(CType(e.Row,DTInventarioRaroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDTInventarioRaroRow(ByVal row As DTInventarioRaroRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsStock = New DsStock()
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
            attribute2.FixedValue = "DTInventarioRaroDataTable"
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
    Partial Public Class DTInventarioEntSalDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventarioEntSalRow)
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnNomAlmacen As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUI As Global.System.Data.DataColumn
        
        Private columnUC As Global.System.Data.DataColumn
        
        Private columnUVenta As Global.System.Data.DataColumn
        
        Private columnUAlbaV As Global.System.Data.DataColumn
        
        Private columnUV As Global.System.Data.DataColumn
        
        Private columnUTI As Global.System.Data.DataColumn
        
        Private columnUTO As Global.System.Data.DataColumn
        
        Private columnUT As Global.System.Data.DataColumn
        
        Private columnURI As Global.System.Data.DataColumn
        
        Private columnURO As Global.System.Data.DataColumn
        
        Private columnUR As Global.System.Data.DataColumn
        
        Private columnUTotal As Global.System.Data.DataColumn
        
        Private columnUFI As Global.System.Data.DataColumn
        
        Private columnUFO As Global.System.Data.DataColumn
        
        Private columnUF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTInventarioEntSal"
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
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomAlmacen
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
        Public ReadOnly Property UIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UAlbaVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAlbaV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property URColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UFIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUF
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As DTInventarioEntSalRow
            Get
                Return CType(Me.Rows(index),DTInventarioEntSalRow)
            End Get
        End Property
        
    End Class
    
End Class
