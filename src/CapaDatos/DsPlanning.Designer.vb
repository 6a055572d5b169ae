Partial Public Class DsPlanning
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Planning_Servicios_EmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planning_Servicios_EmpleadosRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodigo_Servicio_Empleado As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnBloqueo_1 As Global.System.Data.DataColumn
        
        Private columnBloqueo_2 As Global.System.Data.DataColumn
        
        Private columnBloqueo_3 As Global.System.Data.DataColumn
        
        Private columnBloqueo_4 As Global.System.Data.DataColumn
        
        Private columnBloqueo_5 As Global.System.Data.DataColumn
        
        Private columnBloqueo_6 As Global.System.Data.DataColumn
        
        Private columnBloqueo_7 As Global.System.Data.DataColumn
        
        Private columnBloqueo_8 As Global.System.Data.DataColumn
        
        Private columnBloqueo_9 As Global.System.Data.DataColumn
        
        Private columnBloqueo_10 As Global.System.Data.DataColumn
        
        Private columnBloqueo_11 As Global.System.Data.DataColumn
        
        Private columnBloqueo_12 As Global.System.Data.DataColumn
        
        Private columnBloqueo_13 As Global.System.Data.DataColumn
        
        Private columnBloqueo_14 As Global.System.Data.DataColumn
        
        Private columnBloqueo_15 As Global.System.Data.DataColumn
        
        Private columnBloqueo_16 As Global.System.Data.DataColumn
        
        Private columnBloqueo_17 As Global.System.Data.DataColumn
        
        Private columnBloqueo_18 As Global.System.Data.DataColumn
        
        Private columnBloqueo_19 As Global.System.Data.DataColumn
        
        Private columnBloqueo_20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPlanning_Servicios_EmpleadosRow(ByVal row As Planning_Servicios_EmpleadosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPlanning_Servicios_EmpleadosRow(ByVal parentPlanningRowByFK_Planning_Servicios_Empleados_Planning As PlanningRow, ByVal Linea As Decimal, ByVal Codigo_Servicio_Empleado As Decimal, ByVal Descripcion As String, ByVal Bloqueo_1 As String, ByVal Bloqueo_2 As String, ByVal Bloqueo_3 As String, ByVal Bloqueo_4 As String, ByVal Bloqueo_5 As String, ByVal Bloqueo_6 As String, ByVal Bloqueo_7 As String, ByVal Bloqueo_8 As String, ByVal Bloqueo_9 As String, ByVal Bloqueo_10 As String, ByVal Bloqueo_11 As String, ByVal Bloqueo_12 As String, ByVal Bloqueo_13 As String, ByVal Bloqueo_14 As String, ByVal Bloqueo_15 As String, ByVal Bloqueo_16 As String, ByVal Bloqueo_17 As String, ByVal Bloqueo_18 As String, ByVal Bloqueo_19 As String, ByVal Bloqueo_20 As String) As Planning_Servicios_EmpleadosRow
            Dim rowPlanning_Servicios_EmpleadosRow As Planning_Servicios_EmpleadosRow = CType(Me.NewRow,Planning_Servicios_EmpleadosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Codigo_Servicio_Empleado, Descripcion, Bloqueo_1, Bloqueo_2, Bloqueo_3, Bloqueo_4, Bloqueo_5, Bloqueo_6, Bloqueo_7, Bloqueo_8, Bloqueo_9, Bloqueo_10, Bloqueo_11, Bloqueo_12, Bloqueo_13, Bloqueo_14, Bloqueo_15, Bloqueo_16, Bloqueo_17, Bloqueo_18, Bloqueo_19, Bloqueo_20}
            If (Not (parentPlanningRowByFK_Planning_Servicios_Empleados_Planning) Is Nothing) Then
                columnValuesArray(0) = parentPlanningRowByFK_Planning_Servicios_Empleados_Planning(0)
            End If
            rowPlanning_Servicios_EmpleadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanning_Servicios_EmpleadosRow)
            Return rowPlanning_Servicios_EmpleadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Planning_Servicios_EmpleadosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Planning_Servicios_EmpleadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Planning_Servicios_EmpleadosDataTable = CType(MyBase.Clone,Planning_Servicios_EmpleadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Planning_Servicios_EmpleadosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Servicio_Empleado = MyBase.Columns("Codigo_Servicio_Empleado")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnBloqueo_1 = MyBase.Columns("Bloqueo_1")
            Me.columnBloqueo_2 = MyBase.Columns("Bloqueo_2")
            Me.columnBloqueo_3 = MyBase.Columns("Bloqueo_3")
            Me.columnBloqueo_4 = MyBase.Columns("Bloqueo_4")
            Me.columnBloqueo_5 = MyBase.Columns("Bloqueo_5")
            Me.columnBloqueo_6 = MyBase.Columns("Bloqueo_6")
            Me.columnBloqueo_7 = MyBase.Columns("Bloqueo_7")
            Me.columnBloqueo_8 = MyBase.Columns("Bloqueo_8")
            Me.columnBloqueo_9 = MyBase.Columns("Bloqueo_9")
            Me.columnBloqueo_10 = MyBase.Columns("Bloqueo_10")
            Me.columnBloqueo_11 = MyBase.Columns("Bloqueo_11")
            Me.columnBloqueo_12 = MyBase.Columns("Bloqueo_12")
            Me.columnBloqueo_13 = MyBase.Columns("Bloqueo_13")
            Me.columnBloqueo_14 = MyBase.Columns("Bloqueo_14")
            Me.columnBloqueo_15 = MyBase.Columns("Bloqueo_15")
            Me.columnBloqueo_16 = MyBase.Columns("Bloqueo_16")
            Me.columnBloqueo_17 = MyBase.Columns("Bloqueo_17")
            Me.columnBloqueo_18 = MyBase.Columns("Bloqueo_18")
            Me.columnBloqueo_19 = MyBase.Columns("Bloqueo_19")
            Me.columnBloqueo_20 = MyBase.Columns("Bloqueo_20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Servicio_Empleado = New Global.System.Data.DataColumn("Codigo_Servicio_Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Servicio_Empleado)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnBloqueo_1 = New Global.System.Data.DataColumn("Bloqueo_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_1)
            Me.columnBloqueo_2 = New Global.System.Data.DataColumn("Bloqueo_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_2)
            Me.columnBloqueo_3 = New Global.System.Data.DataColumn("Bloqueo_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_3)
            Me.columnBloqueo_4 = New Global.System.Data.DataColumn("Bloqueo_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_4)
            Me.columnBloqueo_5 = New Global.System.Data.DataColumn("Bloqueo_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_5)
            Me.columnBloqueo_6 = New Global.System.Data.DataColumn("Bloqueo_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_6)
            Me.columnBloqueo_7 = New Global.System.Data.DataColumn("Bloqueo_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_7)
            Me.columnBloqueo_8 = New Global.System.Data.DataColumn("Bloqueo_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_8)
            Me.columnBloqueo_9 = New Global.System.Data.DataColumn("Bloqueo_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_9)
            Me.columnBloqueo_10 = New Global.System.Data.DataColumn("Bloqueo_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_10)
            Me.columnBloqueo_11 = New Global.System.Data.DataColumn("Bloqueo_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_11)
            Me.columnBloqueo_12 = New Global.System.Data.DataColumn("Bloqueo_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_12)
            Me.columnBloqueo_13 = New Global.System.Data.DataColumn("Bloqueo_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_13)
            Me.columnBloqueo_14 = New Global.System.Data.DataColumn("Bloqueo_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_14)
            Me.columnBloqueo_15 = New Global.System.Data.DataColumn("Bloqueo_15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_15)
            Me.columnBloqueo_16 = New Global.System.Data.DataColumn("Bloqueo_16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_16)
            Me.columnBloqueo_17 = New Global.System.Data.DataColumn("Bloqueo_17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_17)
            Me.columnBloqueo_18 = New Global.System.Data.DataColumn("Bloqueo_18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_18)
            Me.columnBloqueo_19 = New Global.System.Data.DataColumn("Bloqueo_19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_19)
            Me.columnBloqueo_20 = New Global.System.Data.DataColumn("Bloqueo_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnCodigo_Servicio_Empleado.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 20
            Me.columnBloqueo_1.AllowDBNull = false
            Me.columnBloqueo_1.MaxLength = 6
            Me.columnBloqueo_2.AllowDBNull = false
            Me.columnBloqueo_2.MaxLength = 6
            Me.columnBloqueo_3.AllowDBNull = false
            Me.columnBloqueo_3.MaxLength = 6
            Me.columnBloqueo_4.AllowDBNull = false
            Me.columnBloqueo_4.MaxLength = 6
            Me.columnBloqueo_5.AllowDBNull = false
            Me.columnBloqueo_5.MaxLength = 6
            Me.columnBloqueo_6.AllowDBNull = false
            Me.columnBloqueo_6.MaxLength = 6
            Me.columnBloqueo_7.AllowDBNull = false
            Me.columnBloqueo_7.MaxLength = 6
            Me.columnBloqueo_8.AllowDBNull = false
            Me.columnBloqueo_8.MaxLength = 6
            Me.columnBloqueo_9.AllowDBNull = false
            Me.columnBloqueo_9.MaxLength = 6
            Me.columnBloqueo_10.AllowDBNull = false
            Me.columnBloqueo_10.MaxLength = 6
            Me.columnBloqueo_11.AllowDBNull = false
            Me.columnBloqueo_11.MaxLength = 6
            Me.columnBloqueo_12.AllowDBNull = false
            Me.columnBloqueo_12.MaxLength = 6
            Me.columnBloqueo_13.AllowDBNull = false
            Me.columnBloqueo_13.MaxLength = 6
            Me.columnBloqueo_14.AllowDBNull = false
            Me.columnBloqueo_14.MaxLength = 6
            Me.columnBloqueo_15.AllowDBNull = false
            Me.columnBloqueo_15.MaxLength = 6
            Me.columnBloqueo_16.AllowDBNull = false
            Me.columnBloqueo_16.MaxLength = 6
            Me.columnBloqueo_17.AllowDBNull = false
            Me.columnBloqueo_17.MaxLength = 6
            Me.columnBloqueo_18.AllowDBNull = false
            Me.columnBloqueo_18.MaxLength = 6
            Me.columnBloqueo_19.AllowDBNull = false
            Me.columnBloqueo_19.MaxLength = 6
            Me.columnBloqueo_20.AllowDBNull = false
            Me.columnBloqueo_20.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPlanning_Servicios_EmpleadosRow() As Planning_Servicios_EmpleadosRow
            Return CType(Me.NewRow,Planning_Servicios_EmpleadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planning_Servicios_EmpleadosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planning_Servicios_EmpleadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Planning_Servicios_EmpleadosRowChanged(Me, New Planning_Servicios_EmpleadosRowChangeEvent(CType(e.Row,Planning_Servicios_EmpleadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Planning_Servicios_EmpleadosRowChanging(Me, New Planning_Servicios_EmpleadosRowChangeEvent(CType(e.Row,Planning_Servicios_EmpleadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Planning_Servicios_EmpleadosRowDeleted(Me, New Planning_Servicios_EmpleadosRowChangeEvent(CType(e.Row,Planning_Servicios_EmpleadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Planning_Servicios_EmpleadosRowDeleting(Me, New Planning_Servicios_EmpleadosRowChangeEvent(CType(e.Row,Planning_Servicios_EmpleadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePlanning_Servicios_EmpleadosRow(ByVal row As Planning_Servicios_EmpleadosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPlanning = New DsPlanning()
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
            attribute2.FixedValue = "Planning_Servicios_EmpleadosDataTable"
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
    Partial Public Class Planning_CitaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planning_CitaRow)
        
        Private columnCodPlanning As Global.System.Data.DataColumn
        
        Private columnLinHorario As Global.System.Data.DataColumn
        
        Private columnLinServicioEmpleado As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnCodEmpleado As Global.System.Data.DataColumn
        
        Private columnCodCliente As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnLinHorarioFin As Global.System.Data.DataColumn
        
        Private columnBloqueado As Global.System.Data.DataColumn
        
        Private columnLinServicioEmpleadoFin As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnTraspasada_A_Comanda As Global.System.Data.DataColumn
        
        Private columnEs_Bloqueo_Empleado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning_Cita"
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
        Public ReadOnly Property CodPlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPlanning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LinHorarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinHorario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LinServicioEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinServicioEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LinHorarioFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinHorarioFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BloqueadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LinServicioEmpleadoFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinServicioEmpleadoFin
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
        Public ReadOnly Property Traspasada_A_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasada_A_Comanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Es_Bloqueo_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Bloqueo_Empleado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Planning_CitaRow
            Get
                Return CType(Me.Rows(index),Planning_CitaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Planning_CitaRowChanging As Planning_CitaRowChangeEventHandler
        
    End Class
    
End Class
