Option Strict Off
Option Explicit On

Partial Public Class DsRemesasSEPA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Remesas_Cabecera_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_Cabecera_SEPARow)
        
        Private columnNum_Remesa As Global.System.Data.DataColumn
        
        Private columnRecibo_Papel_Fichero As Global.System.Data.DataColumn
        
        Private columnMedio_Cobro As Global.System.Data.DataColumn
        
        Private columnDesc_Medio_Cobro As Global.System.Data.DataColumn
        
        Private columnFecha_Y_Hora_Confeccion As Global.System.Data.DataColumn
        
        Private columnFecha_Cargo As Global.System.Data.DataColumn
        
        Private columnNombre_Fichero As Global.System.Data.DataColumn
        
        Private columnRemesa_Emitida As Global.System.Data.DataColumn
        
        Private columnFecha_Y_Hora_Emision As Global.System.Data.DataColumn
        
        Private columnTotal_Remesa As Global.System.Data.DataColumn
        
        Private columnRemesa_Generada As Global.System.Data.DataColumn
        
        Private columnIdentificacion_Mensaje As Global.System.Data.DataColumn
        
        Private columnCabecera_Remesa_1 As Global.System.Data.DataColumn
        
        Private columnCabecera_Remesa_2 As Global.System.Data.DataColumn
        
        Private columnCabecera_Remesa_3 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_Cabecera_SEPARowChanging As Remesas_Cabecera_SEPARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_Cabecera_SEPARowChanged As Remesas_Cabecera_SEPARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_Cabecera_SEPARowDeleting As Remesas_Cabecera_SEPARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_Cabecera_SEPARowDeleted As Remesas_Cabecera_SEPARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRemesas_Cabecera_SEPARow(ByVal row As Remesas_Cabecera_SEPARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRemesas_Cabecera_SEPARow( _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Recibo_Papel_Fichero As Decimal,  _
                    ByVal Medio_Cobro As Decimal,  _
                    ByVal Desc_Medio_Cobro As String,  _
                    ByVal Fecha_Y_Hora_Confeccion As Date,  _
                    ByVal Fecha_Cargo As Date,  _
                    ByVal Nombre_Fichero As String,  _
                    ByVal Remesa_Emitida As Boolean,  _
                    ByVal Fecha_Y_Hora_Emision As Date,  _
                    ByVal Total_Remesa As Decimal,  _
                    ByVal Remesa_Generada As Boolean,  _
                    ByVal Identificacion_Mensaje As String,  _
                    ByVal Cabecera_Remesa_1 As String,  _
                    ByVal Cabecera_Remesa_2 As String,  _
                    ByVal Cabecera_Remesa_3 As String) As Remesas_Cabecera_SEPARow
            Dim rowRemesas_Cabecera_SEPARow As Remesas_Cabecera_SEPARow = CType(Me.NewRow,Remesas_Cabecera_SEPARow)
            Dim columnValuesArray() As Object = New Object() {Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Y_Hora_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Y_Hora_Emision, Total_Remesa, Remesa_Generada, Identificacion_Mensaje, Cabecera_Remesa_1, Cabecera_Remesa_2, Cabecera_Remesa_3}
            rowRemesas_Cabecera_SEPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRemesas_Cabecera_SEPARow)
            Return rowRemesas_Cabecera_SEPARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByNum_Remesa(ByVal Num_Remesa As Decimal) As Remesas_Cabecera_SEPARow
            Return CType(Me.Rows.Find(New Object() {Num_Remesa}),Remesas_Cabecera_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_Cabecera_SEPADataTable = CType(MyBase.Clone,Remesas_Cabecera_SEPADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_Cabecera_SEPADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnRecibo_Papel_Fichero = MyBase.Columns("Recibo_Papel_Fichero")
            Me.columnMedio_Cobro = MyBase.Columns("Medio_Cobro")
            Me.columnDesc_Medio_Cobro = MyBase.Columns("Desc_Medio_Cobro")
            Me.columnFecha_Y_Hora_Confeccion = MyBase.Columns("Fecha_Y_Hora_Confeccion")
            Me.columnFecha_Cargo = MyBase.Columns("Fecha_Cargo")
            Me.columnNombre_Fichero = MyBase.Columns("Nombre_Fichero")
            Me.columnRemesa_Emitida = MyBase.Columns("Remesa_Emitida")
            Me.columnFecha_Y_Hora_Emision = MyBase.Columns("Fecha_Y_Hora_Emision")
            Me.columnTotal_Remesa = MyBase.Columns("Total_Remesa")
            Me.columnRemesa_Generada = MyBase.Columns("Remesa_Generada")
            Me.columnIdentificacion_Mensaje = MyBase.Columns("Identificacion_Mensaje")
            Me.columnCabecera_Remesa_1 = MyBase.Columns("Cabecera_Remesa_1")
            Me.columnCabecera_Remesa_2 = MyBase.Columns("Cabecera_Remesa_2")
            Me.columnCabecera_Remesa_3 = MyBase.Columns("Cabecera_Remesa_3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnRecibo_Papel_Fichero = New Global.System.Data.DataColumn("Recibo_Papel_Fichero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Papel_Fichero)
            Me.columnMedio_Cobro = New Global.System.Data.DataColumn("Medio_Cobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_Cobro)
            Me.columnDesc_Medio_Cobro = New Global.System.Data.DataColumn("Desc_Medio_Cobro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Medio_Cobro)
            Me.columnFecha_Y_Hora_Confeccion = New Global.System.Data.DataColumn("Fecha_Y_Hora_Confeccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Y_Hora_Confeccion)
            Me.columnFecha_Cargo = New Global.System.Data.DataColumn("Fecha_Cargo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cargo)
            Me.columnNombre_Fichero = New Global.System.Data.DataColumn("Nombre_Fichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fichero)
            Me.columnRemesa_Emitida = New Global.System.Data.DataColumn("Remesa_Emitida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesa_Emitida)
            Me.columnFecha_Y_Hora_Emision = New Global.System.Data.DataColumn("Fecha_Y_Hora_Emision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Y_Hora_Emision)
            Me.columnTotal_Remesa = New Global.System.Data.DataColumn("Total_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Remesa)
            Me.columnRemesa_Generada = New Global.System.Data.DataColumn("Remesa_Generada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesa_Generada)
            Me.columnIdentificacion_Mensaje = New Global.System.Data.DataColumn("Identificacion_Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificacion_Mensaje)
            Me.columnCabecera_Remesa_1 = New Global.System.Data.DataColumn("Cabecera_Remesa_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabecera_Remesa_1)
            Me.columnCabecera_Remesa_2 = New Global.System.Data.DataColumn("Cabecera_Remesa_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabecera_Remesa_2)
            Me.columnCabecera_Remesa_3 = New Global.System.Data.DataColumn("Cabecera_Remesa_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabecera_Remesa_3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Remesa}, true))
            Me.columnNum_Remesa.AllowDBNull = false
            Me.columnNum_Remesa.Unique = true
            Me.columnRecibo_Papel_Fichero.AllowDBNull = false
            Me.columnMedio_Cobro.AllowDBNull = false
            Me.columnDesc_Medio_Cobro.AllowDBNull = false
            Me.columnDesc_Medio_Cobro.MaxLength = 40
            Me.columnFecha_Y_Hora_Confeccion.AllowDBNull = false
            Me.columnFecha_Cargo.AllowDBNull = false
            Me.columnNombre_Fichero.AllowDBNull = false
            Me.columnNombre_Fichero.MaxLength = 60
            Me.columnRemesa_Emitida.AllowDBNull = false
            Me.columnFecha_Y_Hora_Emision.AllowDBNull = false
            Me.columnTotal_Remesa.AllowDBNull = false
            Me.columnRemesa_Generada.AllowDBNull = false
            Me.columnIdentificacion_Mensaje.AllowDBNull = false
            Me.columnIdentificacion_Mensaje.MaxLength = 35
            Me.columnCabecera_Remesa_1.AllowDBNull = false
            Me.columnCabecera_Remesa_1.MaxLength = 35
            Me.columnCabecera_Remesa_2.AllowDBNull = false
            Me.columnCabecera_Remesa_2.MaxLength = 35
            Me.columnCabecera_Remesa_3.AllowDBNull = false
            Me.columnCabecera_Remesa_3.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRemesas_Cabecera_SEPARow() As Remesas_Cabecera_SEPARow
            Return CType(Me.NewRow,Remesas_Cabecera_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_Cabecera_SEPARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_Cabecera_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Remesas_Cabecera_SEPARowChangedEvent) Is Nothing) Then
                RaiseEvent Remesas_Cabecera_SEPARowChanged(Me, New Remesas_Cabecera_SEPARowChangeEvent(CType(e.Row,Remesas_Cabecera_SEPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Remesas_Cabecera_SEPARowChangingEvent) Is Nothing) Then
                RaiseEvent Remesas_Cabecera_SEPARowChanging(Me, New Remesas_Cabecera_SEPARowChangeEvent(CType(e.Row,Remesas_Cabecera_SEPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Remesas_Cabecera_SEPARowDeletedEvent) Is Nothing) Then
                RaiseEvent Remesas_Cabecera_SEPARowDeleted(Me, New Remesas_Cabecera_SEPARowChangeEvent(CType(e.Row,Remesas_Cabecera_SEPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Remesas_Cabecera_SEPARowDeletingEvent) Is Nothing) Then
                RaiseEvent Remesas_Cabecera_SEPARowDeleting(Me, New Remesas_Cabecera_SEPARowChangeEvent(CType(e.Row,Remesas_Cabecera_SEPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRemesas_Cabecera_SEPARow(ByVal row As Remesas_Cabecera_SEPARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsRemesasSEPA = New DsRemesasSEPA()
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
            attribute2.FixedValue = "Remesas_Cabecera_SEPADataTable"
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
    Partial Public Class Remesas_Lineas_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_Lineas_SEPARow)
        
        Private columnNum_Remesa As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnNum_Serie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnNum_Recibo As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnFecha_Vto As Global.System.Data.DataColumn
        
        Private columnEstado_Recibo As Global.System.Data.DataColumn
        
        Private columnCta_IBAN As Global.System.Data.DataColumn
        
        Private columnCta_Cliente As Global.System.Data.DataColumn
        
        Private columnCta_IBAN_Anterior As Global.System.Data.DataColumn
        
        Private columnCta_Cliente_Anterior As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Cta As Global.System.Data.DataColumn
        
        Private columnNombre_Banco As Global.System.Data.DataColumn
        
        Private columnBIC As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Banco As Global.System.Data.DataColumn
        
        Private columnRef_Mandato As Global.System.Data.DataColumn
        
        Private columnFecha_Mandato As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Mandato As Global.System.Data.DataColumn
        
        Private columnCodigo_Pais As Global.System.Data.DataColumn
        
        Private columnConcepto_Recibo As Global.System.Data.DataColumn
        
        Private columnDireccion_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnApunte_Agrupado As Global.System.Data.DataColumn
        
        Private columnRecibo_Impreso As Global.System.Data.DataColumn
        
        Private columnApunte_Manual As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_Lineas_SEPA"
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
        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property
        
    End Class
    
End Class
