Option Strict Off
Option Explicit On

Partial Public Class DsRemesas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Remesas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_LineasRow)
        
        Private columnNum_Remesa As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnNum_Serie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnNum_Recibo As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnFecha_Vto As Global.System.Data.DataColumn
        
        Private columnCta_Cliente As Global.System.Data.DataColumn
        
        Private columnConcepto1 As Global.System.Data.DataColumn
        
        Private columnConcepto2 As Global.System.Data.DataColumn
        
        Private columnConcepto3 As Global.System.Data.DataColumn
        
        Private columnConcepto4 As Global.System.Data.DataColumn
        
        Private columnNombre_Titular As Global.System.Data.DataColumn
        
        Private columnDireccion_Titular As Global.System.Data.DataColumn
        
        Private columnCP_Titular As Global.System.Data.DataColumn
        
        Private columnPoblacion_Titular As Global.System.Data.DataColumn
        
        Private columnNombre_Banco As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnApunte_Manual As Global.System.Data.DataColumn
        
        Private columnApunte_Agrupado As Global.System.Data.DataColumn
        
        Private columnRecibo_Impreso As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_LineasRowChanging As Remesas_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_LineasRowChanged As Remesas_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_LineasRowDeleting As Remesas_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_LineasRowDeleted As Remesas_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRemesas_LineasRow(ByVal row As Remesas_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRemesas_LineasRow( _
                    ByVal parentRemesas_CabeceraRowByFK_Remesas_Lineas_Remesas_Cabecera As Remesas_CabeceraRow,  _
                    ByVal Linea As Decimal,  _
                    ByVal Num_Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Num_Recibo As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Importe As Decimal,  _
                    ByVal Fecha_Vto As Date,  _
                    ByVal Cta_Cliente As String,  _
                    ByVal Concepto1 As String,  _
                    ByVal Concepto2 As String,  _
                    ByVal Concepto3 As String,  _
                    ByVal Concepto4 As String,  _
                    ByVal Nombre_Titular As String,  _
                    ByVal Direccion_Titular As String,  _
                    ByVal CP_Titular As String,  _
                    ByVal Poblacion_Titular As String,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Apunte_Manual As Boolean,  _
                    ByVal Apunte_Agrupado As Boolean,  _
                    ByVal Recibo_Impreso As Boolean,  _
                    ByVal Terminal As Decimal) As Remesas_LineasRow
            Dim rowRemesas_LineasRow As Remesas_LineasRow = CType(Me.NewRow,Remesas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Cta_Cliente, Concepto1, Concepto2, Concepto3, Concepto4, Nombre_Titular, Direccion_Titular, CP_Titular, Poblacion_Titular, Nombre_Banco, Fecha_Factura, Apunte_Manual, Apunte_Agrupado, Recibo_Impreso, Terminal}
            If (Not (parentRemesas_CabeceraRowByFK_Remesas_Lineas_Remesas_Cabecera) Is Nothing) Then
                columnValuesArray(0) = parentRemesas_CabeceraRowByFK_Remesas_Lineas_Remesas_Cabecera(0)
            End If
            rowRemesas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRemesas_LineasRow)
            Return rowRemesas_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByNum_RemesaLinea(ByVal Num_Remesa As Decimal, ByVal Linea As Decimal) As Remesas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Num_Remesa, Linea}),Remesas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_LineasDataTable = CType(MyBase.Clone,Remesas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnNum_Recibo = MyBase.Columns("Num_Recibo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnFecha_Vto = MyBase.Columns("Fecha_Vto")
            Me.columnCta_Cliente = MyBase.Columns("Cta_Cliente")
            Me.columnConcepto1 = MyBase.Columns("Concepto1")
            Me.columnConcepto2 = MyBase.Columns("Concepto2")
            Me.columnConcepto3 = MyBase.Columns("Concepto3")
            Me.columnConcepto4 = MyBase.Columns("Concepto4")
            Me.columnNombre_Titular = MyBase.Columns("Nombre_Titular")
            Me.columnDireccion_Titular = MyBase.Columns("Direccion_Titular")
            Me.columnCP_Titular = MyBase.Columns("CP_Titular")
            Me.columnPoblacion_Titular = MyBase.Columns("Poblacion_Titular")
            Me.columnNombre_Banco = MyBase.Columns("Nombre_Banco")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnApunte_Manual = MyBase.Columns("Apunte_Manual")
            Me.columnApunte_Agrupado = MyBase.Columns("Apunte_Agrupado")
            Me.columnRecibo_Impreso = MyBase.Columns("Recibo_Impreso")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnNum_Recibo = New Global.System.Data.DataColumn("Num_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Recibo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnFecha_Vto = New Global.System.Data.DataColumn("Fecha_Vto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto)
            Me.columnCta_Cliente = New Global.System.Data.DataColumn("Cta_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente)
            Me.columnConcepto1 = New Global.System.Data.DataColumn("Concepto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto1)
            Me.columnConcepto2 = New Global.System.Data.DataColumn("Concepto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto2)
            Me.columnConcepto3 = New Global.System.Data.DataColumn("Concepto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto3)
            Me.columnConcepto4 = New Global.System.Data.DataColumn("Concepto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto4)
            Me.columnNombre_Titular = New Global.System.Data.DataColumn("Nombre_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Titular)
            Me.columnDireccion_Titular = New Global.System.Data.DataColumn("Direccion_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Titular)
            Me.columnCP_Titular = New Global.System.Data.DataColumn("CP_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Titular)
            Me.columnPoblacion_Titular = New Global.System.Data.DataColumn("Poblacion_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Titular)
            Me.columnNombre_Banco = New Global.System.Data.DataColumn("Nombre_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Banco)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnApunte_Manual = New Global.System.Data.DataColumn("Apunte_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Manual)
            Me.columnApunte_Agrupado = New Global.System.Data.DataColumn("Apunte_Agrupado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Agrupado)
            Me.columnRecibo_Impreso = New Global.System.Data.DataColumn("Recibo_Impreso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Impreso)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Remesa, Me.columnLinea}, true))
            Me.columnNum_Remesa.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnNum_Serie.AllowDBNull = false
            Me.columnNum_Serie.MaxLength = 6
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnNum_Recibo.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnImporte.AllowDBNull = false
            Me.columnFecha_Vto.AllowDBNull = false
            Me.columnCta_Cliente.AllowDBNull = false
            Me.columnCta_Cliente.MaxLength = 20
            Me.columnConcepto1.AllowDBNull = false
            Me.columnConcepto1.MaxLength = 40
            Me.columnConcepto2.AllowDBNull = false
            Me.columnConcepto2.MaxLength = 40
            Me.columnConcepto3.AllowDBNull = false
            Me.columnConcepto3.MaxLength = 40
            Me.columnConcepto4.AllowDBNull = false
            Me.columnConcepto4.MaxLength = 40
            Me.columnNombre_Titular.AllowDBNull = false
            Me.columnNombre_Titular.MaxLength = 40
            Me.columnDireccion_Titular.AllowDBNull = false
            Me.columnDireccion_Titular.MaxLength = 40
            Me.columnCP_Titular.AllowDBNull = false
            Me.columnCP_Titular.MaxLength = 10
            Me.columnPoblacion_Titular.AllowDBNull = false
            Me.columnPoblacion_Titular.MaxLength = 35
            Me.columnNombre_Banco.AllowDBNull = false
            Me.columnNombre_Banco.MaxLength = 40
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnApunte_Manual.AllowDBNull = false
            Me.columnApunte_Agrupado.AllowDBNull = false
            Me.columnRecibo_Impreso.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRemesas_LineasRow() As Remesas_LineasRow
            Return CType(Me.NewRow,Remesas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Remesas_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent Remesas_LineasRowChanged(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Remesas_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent Remesas_LineasRowChanging(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Remesas_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent Remesas_LineasRowDeleted(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Remesas_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent Remesas_LineasRowDeleting(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRemesas_LineasRow(ByVal row As Remesas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsRemesas = New DsRemesas()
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
            attribute2.FixedValue = "Remesas_LineasDataTable"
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
    Partial Public Class Remesas_SubLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_SubLineasRow)
        
        Private columnNum_Remesa As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnSubLinea As Global.System.Data.DataColumn
        
        Private columnNum_Serie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnNum_Recibo As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnFecha_Vto As Global.System.Data.DataColumn
        
        Private columnCta_Cliente As Global.System.Data.DataColumn
        
        Private columnConcepto1 As Global.System.Data.DataColumn
        
        Private columnConcepto2 As Global.System.Data.DataColumn
        
        Private columnConcepto3 As Global.System.Data.DataColumn
        
        Private columnConcepto4 As Global.System.Data.DataColumn
        
        Private columnNombre_Titular As Global.System.Data.DataColumn
        
        Private columnDireccion_Titular As Global.System.Data.DataColumn
        
        Private columnCP_Titular As Global.System.Data.DataColumn
        
        Private columnPoblacion_Titular As Global.System.Data.DataColumn
        
        Private columnNombre_Banco As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnApunte_Manual As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_SubLineas"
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
        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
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
        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property
        
    End Class
    
End Class
