Option Strict Off
Option Explicit On

Partial Public Class DsLectorPrecios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LectorPrecio_TYCDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_TYCRow)
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnD1 As Global.System.Data.DataColumn
        
        Private columnD2 As Global.System.Data.DataColumn
        
        Private columnD3 As Global.System.Data.DataColumn
        
        Private columnDescripcionD1 As Global.System.Data.DataColumn
        
        Private columnDescripcionD2 As Global.System.Data.DataColumn
        
        Private columnDescripcionD3 As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajado_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajado_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajado_3 As Global.System.Data.DataColumn
        
        Private columnCodigoAlternativoTYC As Global.System.Data.DataColumn
        
        Private columnCodigoAlternativoBDP As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_TYCRowChanging As LectorPrecio_TYCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_TYCRowChanged As LectorPrecio_TYCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_TYCRowDeleting As LectorPrecio_TYCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_TYCRowDeleted As LectorPrecio_TYCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Precio_Rebajado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Precio_Rebajado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Precio_Rebajado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoAlternativoTYCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAlternativoTYC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoAlternativoBDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAlternativoBDP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_TYCRow
            Get
                Return CType(Me.Rows(index),LectorPrecio_TYCRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddLectorPrecio_TYCRow(ByVal row As LectorPrecio_TYCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddLectorPrecio_TYCRow(ByVal Articulo As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal DescripcionD1 As String, ByVal DescripcionD2 As String, ByVal DescripcionD3 As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal Precio_Rebajas_1 As Decimal, ByVal Dto_Rebajas_1 As Decimal, ByVal Precio_Rebajas_2 As Decimal, ByVal Dto_Rebajas_2 As Decimal, ByVal Precio_Rebajas_3 As Decimal, ByVal Dto_Rebajas_3 As Decimal, ByVal Precio_Rebajado_1 As Decimal, ByVal Precio_Rebajado_2 As Decimal, ByVal Precio_Rebajado_3 As Decimal, ByVal CodigoAlternativoTYC As String, ByVal CodigoAlternativoBDP As Integer) As LectorPrecio_TYCRow
            Dim rowLectorPrecio_TYCRow As LectorPrecio_TYCRow = CType(Me.NewRow,LectorPrecio_TYCRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, D1, D2, D3, DescripcionD1, DescripcionD2, DescripcionD3, PVP1, PVP2, PVP3, PVP4, PVP5, Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2, Dto_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_3, Precio_Rebajado_1, Precio_Rebajado_2, Precio_Rebajado_3, CodigoAlternativoTYC, CodigoAlternativoBDP}
            rowLectorPrecio_TYCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLectorPrecio_TYCRow)
            Return rowLectorPrecio_TYCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByArticuloD1D2D3(ByVal Articulo As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal) As LectorPrecio_TYCRow
            Return CType(Me.Rows.Find(New Object() {Articulo, D1, D2, D3}),LectorPrecio_TYCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LectorPrecio_TYCDataTable = CType(MyBase.Clone,LectorPrecio_TYCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_TYCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnDescripcionD1 = MyBase.Columns("DescripcionD1")
            Me.columnDescripcionD2 = MyBase.Columns("DescripcionD2")
            Me.columnDescripcionD3 = MyBase.Columns("DescripcionD3")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnPrecio_Rebajas_1 = MyBase.Columns("Precio_Rebajas_1")
            Me.columnDto_Rebajas_1 = MyBase.Columns("Dto_Rebajas_1")
            Me.columnPrecio_Rebajas_2 = MyBase.Columns("Precio_Rebajas_2")
            Me.columnDto_Rebajas_2 = MyBase.Columns("Dto_Rebajas_2")
            Me.columnPrecio_Rebajas_3 = MyBase.Columns("Precio_Rebajas_3")
            Me.columnDto_Rebajas_3 = MyBase.Columns("Dto_Rebajas_3")
            Me.columnPrecio_Rebajado_1 = MyBase.Columns("Precio_Rebajado_1")
            Me.columnPrecio_Rebajado_2 = MyBase.Columns("Precio_Rebajado_2")
            Me.columnPrecio_Rebajado_3 = MyBase.Columns("Precio_Rebajado_3")
            Me.columnCodigoAlternativoTYC = MyBase.Columns("CodigoAlternativoTYC")
            Me.columnCodigoAlternativoBDP = MyBase.Columns("CodigoAlternativoBDP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnDescripcionD1 = New Global.System.Data.DataColumn("DescripcionD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionD1)
            Me.columnDescripcionD2 = New Global.System.Data.DataColumn("DescripcionD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionD2)
            Me.columnDescripcionD3 = New Global.System.Data.DataColumn("DescripcionD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionD3)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnPrecio_Rebajas_1 = New Global.System.Data.DataColumn("Precio_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_1)
            Me.columnDto_Rebajas_1 = New Global.System.Data.DataColumn("Dto_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_1)
            Me.columnPrecio_Rebajas_2 = New Global.System.Data.DataColumn("Precio_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_2)
            Me.columnDto_Rebajas_2 = New Global.System.Data.DataColumn("Dto_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_2)
            Me.columnPrecio_Rebajas_3 = New Global.System.Data.DataColumn("Precio_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_3)
            Me.columnDto_Rebajas_3 = New Global.System.Data.DataColumn("Dto_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_3)
            Me.columnPrecio_Rebajado_1 = New Global.System.Data.DataColumn("Precio_Rebajado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_1)
            Me.columnPrecio_Rebajado_2 = New Global.System.Data.DataColumn("Precio_Rebajado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_2)
            Me.columnPrecio_Rebajado_3 = New Global.System.Data.DataColumn("Precio_Rebajado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_3)
            Me.columnCodigoAlternativoTYC = New Global.System.Data.DataColumn("CodigoAlternativoTYC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAlternativoTYC)
            Me.columnCodigoAlternativoBDP = New Global.System.Data.DataColumn("CodigoAlternativoBDP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAlternativoBDP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnD1, Me.columnD2, Me.columnD3}, true))
            Me.columnArticulo.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
            Me.columnDescripcionD1.MaxLength = 10
            Me.columnDescripcionD2.MaxLength = 10
            Me.columnDescripcionD3.MaxLength = 10
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnPrecio_Rebajas_1.AllowDBNull = false
            Me.columnDto_Rebajas_1.AllowDBNull = false
            Me.columnPrecio_Rebajas_2.AllowDBNull = false
            Me.columnDto_Rebajas_2.AllowDBNull = false
            Me.columnPrecio_Rebajas_3.AllowDBNull = false
            Me.columnDto_Rebajas_3.AllowDBNull = false
            Me.columnPrecio_Rebajado_1.ReadOnly = true
            Me.columnPrecio_Rebajado_2.ReadOnly = true
            Me.columnPrecio_Rebajado_3.ReadOnly = true
            Me.columnCodigoAlternativoTYC.AllowDBNull = false
            Me.columnCodigoAlternativoTYC.MaxLength = 30
            Me.columnCodigoAlternativoBDP.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLectorPrecio_TYCRow() As LectorPrecio_TYCRow
            Return CType(Me.NewRow,LectorPrecio_TYCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_TYCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_TYCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LectorPrecio_TYCRowChangedEvent) Is Nothing) Then
                RaiseEvent LectorPrecio_TYCRowChanged(Me, New LectorPrecio_TYCRowChangeEvent(CType(e.Row,LectorPrecio_TYCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LectorPrecio_TYCRowChangingEvent) Is Nothing) Then
                RaiseEvent LectorPrecio_TYCRowChanging(Me, New LectorPrecio_TYCRowChangeEvent(CType(e.Row,LectorPrecio_TYCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LectorPrecio_TYCRowDeletedEvent) Is Nothing) Then
                RaiseEvent LectorPrecio_TYCRowDeleted(Me, New LectorPrecio_TYCRowChangeEvent(CType(e.Row,LectorPrecio_TYCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LectorPrecio_TYCRowDeletingEvent) Is Nothing) Then
                RaiseEvent LectorPrecio_TYCRowDeleting(Me, New LectorPrecio_TYCRowChangeEvent(CType(e.Row,LectorPrecio_TYCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLectorPrecio_TYCRow(ByVal row As LectorPrecio_TYCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsLectorPrecios = New DsLectorPrecios()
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
            attribute2.FixedValue = "LectorPrecio_TYCDataTable"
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
    Partial Public Class LectorPrecio_TipoPrecioDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_TipoPrecioRow)
        
        Private columnCod_Terminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTurno_Activo As Global.System.Data.DataColumn
        
        Private columnTipo_Precio As Global.System.Data.DataColumn
        
        Private columnPerfil_Plus As Global.System.Data.DataColumn
        
    End Class
    
End Class
