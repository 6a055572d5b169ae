Option Strict Off
Option Explicit On

Partial Public Class DsResumenVentas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ResumenVentas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenVentas_LineasRow)
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnUds As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnNum_Serie As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnCoste_PMC As Global.System.Data.DataColumn
        
        Private columnCoste_UPC As Global.System.Data.DataColumn
        
        Private columnUds_Suplementos As Global.System.Data.DataColumn
        
        Private columnTotal_PVP_Suplementos As Global.System.Data.DataColumn
        
        Private columnCoste_PMC_Suplementos As Global.System.Data.DataColumn
        
        Private columnCoste_UPC_Suplementos As Global.System.Data.DataColumn
        
        Private columnUds_Pendientes As Global.System.Data.DataColumn
        
        Private columnTyC As Global.System.Data.DataColumn
        
        Private columnD1 As Global.System.Data.DataColumn
        
        Private columnD2 As Global.System.Data.DataColumn
        
        Private columnD3 As Global.System.Data.DataColumn
        
        Private columnWeblink As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeblink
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResumenVentas_LineasRow
            Get
                Return CType(Me.Rows(index),ResumenVentas_LineasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ResumenVentas_LineasRowChanging As ResumenVentas_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ResumenVentas_LineasRowChanged As ResumenVentas_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ResumenVentas_LineasRowDeleting As ResumenVentas_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ResumenVentas_LineasRowDeleted As ResumenVentas_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddResumenVentas_LineasRow(ByVal row As ResumenVentas_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddResumenVentas_LineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Num_Serie As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Coste_PMC As Decimal,  _
                    ByVal Coste_UPC As Decimal,  _
                    ByVal Uds_Suplementos As Decimal,  _
                    ByVal Total_PVP_Suplementos As Decimal,  _
                    ByVal Coste_PMC_Suplementos As Decimal,  _
                    ByVal Coste_UPC_Suplementos As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal TyC As Boolean,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Weblink As Boolean) As ResumenVentas_LineasRow
            Dim rowResumenVentas_LineasRow As ResumenVentas_LineasRow = CType(Me.NewRow,ResumenVentas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Terminal, Cod_Articulo, Linea, Tipo, Uds, Precio, Total, Num_Serie, Almacen, Coste_PMC, Coste_UPC, Uds_Suplementos, Total_PVP_Suplementos, Coste_PMC_Suplementos, Coste_UPC_Suplementos, Uds_Pendientes, TyC, D1, D2, D3, Weblink}
            rowResumenVentas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResumenVentas_LineasRow)
            Return rowResumenVentas_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByFechaTerminalCod_ArticuloLinea(ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Cod_Articulo As Decimal, ByVal Linea As Decimal) As ResumenVentas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Terminal, Cod_Articulo, Linea}),ResumenVentas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResumenVentas_LineasDataTable = CType(MyBase.Clone,ResumenVentas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResumenVentas_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnCoste_PMC = MyBase.Columns("Coste_PMC")
            Me.columnCoste_UPC = MyBase.Columns("Coste_UPC")
            Me.columnUds_Suplementos = MyBase.Columns("Uds_Suplementos")
            Me.columnTotal_PVP_Suplementos = MyBase.Columns("Total_PVP_Suplementos")
            Me.columnCoste_PMC_Suplementos = MyBase.Columns("Coste_PMC_Suplementos")
            Me.columnCoste_UPC_Suplementos = MyBase.Columns("Coste_UPC_Suplementos")
            Me.columnUds_Pendientes = MyBase.Columns("Uds_Pendientes")
            Me.columnTyC = MyBase.Columns("TyC")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnWeblink = MyBase.Columns("Weblink")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnCoste_PMC = New Global.System.Data.DataColumn("Coste_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_PMC)
            Me.columnCoste_UPC = New Global.System.Data.DataColumn("Coste_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_UPC)
            Me.columnUds_Suplementos = New Global.System.Data.DataColumn("Uds_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Suplementos)
            Me.columnTotal_PVP_Suplementos = New Global.System.Data.DataColumn("Total_PVP_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_PVP_Suplementos)
            Me.columnCoste_PMC_Suplementos = New Global.System.Data.DataColumn("Coste_PMC_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_PMC_Suplementos)
            Me.columnCoste_UPC_Suplementos = New Global.System.Data.DataColumn("Coste_UPC_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_UPC_Suplementos)
            Me.columnUds_Pendientes = New Global.System.Data.DataColumn("Uds_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pendientes)
            Me.columnTyC = New Global.System.Data.DataColumn("TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyC)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnWeblink = New Global.System.Data.DataColumn("Weblink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeblink)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnTerminal, Me.columnCod_Articulo, Me.columnLinea}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnCod_Articulo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnUds.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnNum_Serie.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnCoste_PMC.AllowDBNull = false
            Me.columnCoste_UPC.AllowDBNull = false
            Me.columnUds_Suplementos.AllowDBNull = false
            Me.columnTotal_PVP_Suplementos.AllowDBNull = false
            Me.columnCoste_PMC_Suplementos.AllowDBNull = false
            Me.columnCoste_UPC_Suplementos.AllowDBNull = false
            Me.columnUds_Pendientes.AllowDBNull = false
            Me.columnTyC.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
            Me.columnWeblink.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewResumenVentas_LineasRow() As ResumenVentas_LineasRow
            Return CType(Me.NewRow,ResumenVentas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResumenVentas_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResumenVentas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResumenVentas_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent ResumenVentas_LineasRowChanged(Me, New ResumenVentas_LineasRowChangeEvent(CType(e.Row,ResumenVentas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResumenVentas_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent ResumenVentas_LineasRowChanging(Me, New ResumenVentas_LineasRowChangeEvent(CType(e.Row,ResumenVentas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResumenVentas_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResumenVentas_LineasRowDeleted(Me, New ResumenVentas_LineasRowChangeEvent(CType(e.Row,ResumenVentas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResumenVentas_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResumenVentas_LineasRowDeleting(Me, New ResumenVentas_LineasRowChangeEvent(CType(e.Row,ResumenVentas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveResumenVentas_LineasRow(ByVal row As ResumenVentas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsResumenVentas = New DsResumenVentas()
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
            attribute2.FixedValue = "ResumenVentas_LineasDataTable"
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
    Partial Public Class ResumenVentas_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenVentas_SublineasRow)
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnSublinea As Global.System.Data.DataColumn
        
        Private columnTipo_Desglose_Sublinea As Global.System.Data.DataColumn
        
        Private columnCod_Articulo_Sublinea As Global.System.Data.DataColumn
        
        Private columnUds As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnCoste_PMC As Global.System.Data.DataColumn
        
        Private columnCoste_UPC As Global.System.Data.DataColumn
        
        Private columnUds_Pendientes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ResumenVentas_Sublineas"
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
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property
        
    End Class
    
End Class
