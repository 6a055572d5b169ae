Option Strict Off
Option Explicit On

Partial Public Class DsCaja
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Caja_ArqueoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Caja_ArqueoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTotal_Entradas = New Global.System.Data.DataColumn("Total_Entradas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Entradas)
            Me.columnTotal_Salidas = New Global.System.Data.DataColumn("Total_Salidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Salidas)
            Me.columnTotal_Caja = New Global.System.Data.DataColumn("Total_Caja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Caja)
            Me.columnDeposito_Continuo = New Global.System.Data.DataColumn("Deposito_Continuo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito_Continuo)
            Me.columnDeposito_T1 = New Global.System.Data.DataColumn("Deposito_T1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito_T1)
            Me.columnDeposito_T2 = New Global.System.Data.DataColumn("Deposito_T2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito_T2)
            Me.columnDeposito_T3 = New Global.System.Data.DataColumn("Deposito_T3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito_T3)
            Me.columnDeposito_T4 = New Global.System.Data.DataColumn("Deposito_T4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito_T4)
            Me.columnDeposito_T5 = New Global.System.Data.DataColumn("Deposito_T5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito_T5)
            Me.columnTotal_Efectivo_T1 = New Global.System.Data.DataColumn("Total_Efectivo_T1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Efectivo_T1)
            Me.columnTotal_Efectivo_T2 = New Global.System.Data.DataColumn("Total_Efectivo_T2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Efectivo_T2)
            Me.columnTotal_Efectivo_T3 = New Global.System.Data.DataColumn("Total_Efectivo_T3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Efectivo_T3)
            Me.columnTotal_Efectivo_T4 = New Global.System.Data.DataColumn("Total_Efectivo_T4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Efectivo_T4)
            Me.columnTotal_Efectivo_T5 = New Global.System.Data.DataColumn("Total_Efectivo_T5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Efectivo_T5)
            Me.columnFecha_Ult_Actualizacion = New Global.System.Data.DataColumn("Fecha_Ult_Actualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ult_Actualizacion)
            Me.columnHora_Ult_Actualizacion = New Global.System.Data.DataColumn("Hora_Ult_Actualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Ult_Actualizacion)
            Me.columnEstado_Caja = New Global.System.Data.DataColumn("Estado_Caja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_Caja)
            Me.columnEstado_T1 = New Global.System.Data.DataColumn("Estado_T1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_T1)
            Me.columnEstado_T2 = New Global.System.Data.DataColumn("Estado_T2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_T2)
            Me.columnEstado_T3 = New Global.System.Data.DataColumn("Estado_T3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_T3)
            Me.columnEstado_T4 = New Global.System.Data.DataColumn("Estado_T4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_T4)
            Me.columnEstado_T5 = New Global.System.Data.DataColumn("Estado_T5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_T5)
            Me.columnTurno_Activo = New Global.System.Data.DataColumn("Turno_Activo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno_Activo)
            Me.columnFecha_Apertura_Caja = New Global.System.Data.DataColumn("Fecha_Apertura_Caja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Apertura_Caja)
            Me.columnFecha_Apertura_T1 = New Global.System.Data.DataColumn("Fecha_Apertura_T1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Apertura_T1)
            Me.columnFecha_Apertura_T2 = New Global.System.Data.DataColumn("Fecha_Apertura_T2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Apertura_T2)
            Me.columnFecha_Apertura_T3 = New Global.System.Data.DataColumn("Fecha_Apertura_T3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Apertura_T3)
            Me.columnFecha_Apertura_T4 = New Global.System.Data.DataColumn("Fecha_Apertura_T4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Apertura_T4)
            Me.columnFecha_Apertura_T5 = New Global.System.Data.DataColumn("Fecha_Apertura_T5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Apertura_T5)
            Me.columnFecha_Cierre_Caja = New Global.System.Data.DataColumn("Fecha_Cierre_Caja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cierre_Caja)
            Me.columnFecha_Cierre_T1 = New Global.System.Data.DataColumn("Fecha_Cierre_T1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cierre_T1)
            Me.columnFecha_Cierre_T2 = New Global.System.Data.DataColumn("Fecha_Cierre_T2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cierre_T2)
            Me.columnFecha_Cierre_T3 = New Global.System.Data.DataColumn("Fecha_Cierre_T3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cierre_T3)
            Me.columnFecha_Cierre_T4 = New Global.System.Data.DataColumn("Fecha_Cierre_T4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cierre_T4)
            Me.columnFecha_Cierre_T5 = New Global.System.Data.DataColumn("Fecha_Cierre_T5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cierre_T5)
            Me.columnEmpleado_Cierre_Caja = New Global.System.Data.DataColumn("Empleado_Cierre_Caja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_Caja)
            Me.columnEmpleado_Cierre_T1 = New Global.System.Data.DataColumn("Empleado_Cierre_T1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_T1)
            Me.columnEmpleado_Cierre_T2 = New Global.System.Data.DataColumn("Empleado_Cierre_T2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_T2)
            Me.columnEmpleado_Cierre_T3 = New Global.System.Data.DataColumn("Empleado_Cierre_T3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_T3)
            Me.columnEmpleado_Cierre_T4 = New Global.System.Data.DataColumn("Empleado_Cierre_T4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_T4)
            Me.columnEmpleado_Cierre_T5 = New Global.System.Data.DataColumn("Empleado_Cierre_T5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_T5)
            Me.columnActualizadoBI = New Global.System.Data.DataColumn("ActualizadoBI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualizadoBI)
            Me.columnActualizadoGstock = New Global.System.Data.DataColumn("ActualizadoGstock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualizadoGstock)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnTotal_Entradas.AllowDBNull = false
            Me.columnTotal_Salidas.AllowDBNull = false
            Me.columnTotal_Caja.AllowDBNull = false
            Me.columnDeposito_Continuo.AllowDBNull = false
            Me.columnDeposito_T1.AllowDBNull = false
            Me.columnDeposito_T2.AllowDBNull = false
            Me.columnDeposito_T3.AllowDBNull = false
            Me.columnDeposito_T4.AllowDBNull = false
            Me.columnDeposito_T5.AllowDBNull = false
            Me.columnTotal_Efectivo_T1.AllowDBNull = false
            Me.columnTotal_Efectivo_T2.AllowDBNull = false
            Me.columnTotal_Efectivo_T3.AllowDBNull = false
            Me.columnTotal_Efectivo_T4.AllowDBNull = false
            Me.columnTotal_Efectivo_T5.AllowDBNull = false
            Me.columnFecha_Ult_Actualizacion.AllowDBNull = false
            Me.columnHora_Ult_Actualizacion.AllowDBNull = false
            Me.columnEstado_Caja.AllowDBNull = false
            Me.columnEstado_T1.AllowDBNull = false
            Me.columnEstado_T2.AllowDBNull = false
            Me.columnEstado_T3.AllowDBNull = false
            Me.columnEstado_T4.AllowDBNull = false
            Me.columnEstado_T5.AllowDBNull = false
            Me.columnTurno_Activo.AllowDBNull = false
            Me.columnFecha_Apertura_Caja.AllowDBNull = false
            Me.columnFecha_Apertura_T1.AllowDBNull = false
            Me.columnFecha_Apertura_T2.AllowDBNull = false
            Me.columnFecha_Apertura_T3.AllowDBNull = false
            Me.columnFecha_Apertura_T4.AllowDBNull = false
            Me.columnFecha_Apertura_T5.AllowDBNull = false
            Me.columnFecha_Cierre_Caja.AllowDBNull = false
            Me.columnFecha_Cierre_T1.AllowDBNull = false
            Me.columnFecha_Cierre_T2.AllowDBNull = false
            Me.columnFecha_Cierre_T3.AllowDBNull = false
            Me.columnFecha_Cierre_T4.AllowDBNull = false
            Me.columnFecha_Cierre_T5.AllowDBNull = false
            Me.columnEmpleado_Cierre_Caja.AllowDBNull = false
            Me.columnEmpleado_Cierre_T1.AllowDBNull = false
            Me.columnEmpleado_Cierre_T2.AllowDBNull = false
            Me.columnEmpleado_Cierre_T3.AllowDBNull = false
            Me.columnEmpleado_Cierre_T4.AllowDBNull = false
            Me.columnEmpleado_Cierre_T5.AllowDBNull = false
            Me.columnActualizadoBI.AllowDBNull = false
            Me.columnActualizadoGstock.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCaja_ArqueoRow() As Caja_ArqueoRow
            Return CType(Me.NewRow,Caja_ArqueoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Caja_ArqueoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Caja_ArqueoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Caja_ArqueoRowChangedEvent) Is Nothing) Then
                RaiseEvent Caja_ArqueoRowChanged(Me, New Caja_ArqueoRowChangeEvent(CType(e.Row,Caja_ArqueoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Caja_ArqueoRowChangingEvent) Is Nothing) Then
                RaiseEvent Caja_ArqueoRowChanging(Me, New Caja_ArqueoRowChangeEvent(CType(e.Row,Caja_ArqueoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Caja_ArqueoRowDeletedEvent) Is Nothing) Then
                RaiseEvent Caja_ArqueoRowDeleted(Me, New Caja_ArqueoRowChangeEvent(CType(e.Row,Caja_ArqueoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Caja_ArqueoRowDeletingEvent) Is Nothing) Then
                RaiseEvent Caja_ArqueoRowDeleting(Me, New Caja_ArqueoRowChangeEvent(CType(e.Row,Caja_ArqueoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCaja_ArqueoRow(ByVal row As Caja_ArqueoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsCaja = New DsCaja()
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
            attribute2.FixedValue = "Caja_ArqueoDataTable"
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
    Partial Public Class Caja_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Caja_LineasRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnDesc_FormaPago As Global.System.Data.DataColumn
        
        Private columnNum_Concepto As Global.System.Data.DataColumn
        
        Private columnConcepto As Global.System.Data.DataColumn
        
        Private columnEntrada_Salida As Global.System.Data.DataColumn
        
        Private columnImporte_Entrada As Global.System.Data.DataColumn
        
        Private columnImporte_Salida As Global.System.Data.DataColumn
        
        Private columnDesglose As Global.System.Data.DataColumn
        
        Private columnNum_Impresiones As Global.System.Data.DataColumn
        
        Private columnEmpleado As Global.System.Data.DataColumn
        
        Private columnCRC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Caja_Lineas"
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
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Desc_FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_FormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Num_ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Concepto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Entrada_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Salida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Entrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Salida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesglose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Caja_LineasRow
            Get
                Return CType(Me.Rows(index),Caja_LineasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Caja_LineasRowChanging As Caja_LineasRowChangeEventHandler
        
    End Class
    
End Class
