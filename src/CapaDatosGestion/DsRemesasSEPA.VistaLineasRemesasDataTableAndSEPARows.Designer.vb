Partial Public Class DsRemesasSEPA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaLineasRemesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaLineasRemesasRow)
        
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
        
        Private columnNotidicar_Cambio_Banco As Global.System.Data.DataColumn
        
        Private columnRef_Mandato As Global.System.Data.DataColumn
        
        Private columnFecha_Mandato As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Mandato As Global.System.Data.DataColumn
        
        Private columnCodigo_Pais As Global.System.Data.DataColumn
        
        Private columnConcepto_Recibo As Global.System.Data.DataColumn
        
        Private columnDireccion_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnApunte_Manual As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaLineasRemesasRowChanging As VistaLineasRemesasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaLineasRemesasRowChanged As VistaLineasRemesasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaLineasRemesasRowDeleting As VistaLineasRemesasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaLineasRemesasRowDeleted As VistaLineasRemesasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnNum_Recibo = MyBase.Columns("Num_Recibo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnFecha_Vto = MyBase.Columns("Fecha_Vto")
            Me.columnEstado_Recibo = MyBase.Columns("Estado_Recibo")
            Me.columnCta_IBAN = MyBase.Columns("Cta_IBAN")
            Me.columnCta_Cliente = MyBase.Columns("Cta_Cliente")
            Me.columnCta_IBAN_Anterior = MyBase.Columns("Cta_IBAN_Anterior")
            Me.columnCta_Cliente_Anterior = MyBase.Columns("Cta_Cliente_Anterior")
            Me.columnNotificar_Cambio_Cta = MyBase.Columns("Notificar_Cambio_Cta")
            Me.columnNombre_Banco = MyBase.Columns("Nombre_Banco")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnNotidicar_Cambio_Banco = MyBase.Columns("Notidicar_Cambio_Banco")
            Me.columnRef_Mandato = MyBase.Columns("Ref_Mandato")
            Me.columnFecha_Mandato = MyBase.Columns("Fecha_Mandato")
            Me.columnNotificar_Cambio_Mandato = MyBase.Columns("Notificar_Cambio_Mandato")
            Me.columnCodigo_Pais = MyBase.Columns("Codigo_Pais")
            Me.columnConcepto_Recibo = MyBase.Columns("Concepto_Recibo")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnApunte_Manual = MyBase.Columns("Apunte_Manual")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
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
            Me.columnEstado_Recibo = New Global.System.Data.DataColumn("Estado_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_Recibo)
            Me.columnCta_IBAN = New Global.System.Data.DataColumn("Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN)
            Me.columnCta_Cliente = New Global.System.Data.DataColumn("Cta_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente)
            Me.columnCta_IBAN_Anterior = New Global.System.Data.DataColumn("Cta_IBAN_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN_Anterior)
            Me.columnCta_Cliente_Anterior = New Global.System.Data.DataColumn("Cta_Cliente_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente_Anterior)
            Me.columnNotificar_Cambio_Cta = New Global.System.Data.DataColumn("Notificar_Cambio_Cta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Cta)
            Me.columnNombre_Banco = New Global.System.Data.DataColumn("Nombre_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Banco)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnNotidicar_Cambio_Banco = New Global.System.Data.DataColumn("Notidicar_Cambio_Banco", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotidicar_Cambio_Banco)
            Me.columnRef_Mandato = New Global.System.Data.DataColumn("Ref_Mandato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Mandato)
            Me.columnFecha_Mandato = New Global.System.Data.DataColumn("Fecha_Mandato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Mandato)
            Me.columnNotificar_Cambio_Mandato = New Global.System.Data.DataColumn("Notificar_Cambio_Mandato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Mandato)
            Me.columnCodigo_Pais = New Global.System.Data.DataColumn("Codigo_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pais)
            Me.columnConcepto_Recibo = New Global.System.Data.DataColumn("Concepto_Recibo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto_Recibo)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnApunte_Manual = New Global.System.Data.DataColumn("Apunte_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Manual)
            Me.columnNum_Serie.MaxLength = 6
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnCta_IBAN.MaxLength = 4
            Me.columnCta_Cliente.MaxLength = 20
            Me.columnCta_IBAN_Anterior.MaxLength = 4
            Me.columnCta_Cliente_Anterior.MaxLength = 20
            Me.columnNombre_Banco.MaxLength = 40
            Me.columnBIC.MaxLength = 11
            Me.columnRef_Mandato.MaxLength = 35
            Me.columnCodigo_Pais.MaxLength = 2
            Me.columnConcepto_Recibo.MaxLength = 140
            Me.columnDireccion_Cliente.MaxLength = 40
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnPoblacion_Cliente.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVistaLineasRemesasRow() As VistaLineasRemesasRow
            Return CType(Me.NewRow,VistaLineasRemesasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaLineasRemesasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaLineasRemesasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VistaLineasRemesasRowChangedEvent) Is Nothing) Then
                RaiseEvent VistaLineasRemesasRowChanged(Me, New VistaLineasRemesasRowChangeEvent(CType(e.Row,VistaLineasRemesasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VistaLineasRemesasRowChangingEvent) Is Nothing) Then
                RaiseEvent VistaLineasRemesasRowChanging(Me, New VistaLineasRemesasRowChangeEvent(CType(e.Row,VistaLineasRemesasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VistaLineasRemesasRowDeletedEvent) Is Nothing) Then
                RaiseEvent VistaLineasRemesasRowDeleted(Me, New VistaLineasRemesasRowChangeEvent(CType(e.Row,VistaLineasRemesasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VistaLineasRemesasRowDeletingEvent) Is Nothing) Then
                RaiseEvent VistaLineasRemesasRowDeleting(Me, New VistaLineasRemesasRowChangeEvent(CType(e.Row,VistaLineasRemesasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveVistaLineasRemesasRow(ByVal row As VistaLineasRemesasRow)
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
            attribute2.FixedValue = "VistaLineasRemesasDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Remesas_Cabecera_SEPARow
        Inherits Global.System.Data.DataRow
        
        Private tableRemesas_Cabecera_SEPA As Remesas_Cabecera_SEPADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_Cabecera_SEPA = CType(Me.Table,Remesas_Cabecera_SEPADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Num_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Num_RemesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Recibo_Papel_Fichero() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Recibo_Papel_FicheroColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Recibo_Papel_FicheroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Medio_Cobro() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Medio_CobroColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Medio_CobroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Desc_Medio_Cobro() As String
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Desc_Medio_CobroColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Desc_Medio_CobroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Y_Hora_Confeccion() As Date
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Fecha_Y_Hora_ConfeccionColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Fecha_Y_Hora_ConfeccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Cargo() As Date
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Fecha_CargoColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Fecha_CargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nombre_Fichero() As String
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Nombre_FicheroColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Nombre_FicheroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remesa_Emitida() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Remesa_EmitidaColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Remesa_EmitidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Y_Hora_Emision() As Date
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Fecha_Y_Hora_EmisionColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Fecha_Y_Hora_EmisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Total_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Total_RemesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remesa_Generada() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Remesa_GeneradaColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Remesa_GeneradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Identificacion_Mensaje() As String
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Identificacion_MensajeColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Identificacion_MensajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cabecera_Remesa_1() As String
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Cabecera_Remesa_1Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Cabecera_Remesa_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cabecera_Remesa_2() As String
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Cabecera_Remesa_2Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Cabecera_Remesa_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cabecera_Remesa_3() As String
            Get
                Return CType(Me(Me.tableRemesas_Cabecera_SEPA.Cabecera_Remesa_3Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Cabecera_SEPA.Cabecera_Remesa_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function GetRemesas_Lineas_SEPARows() As Remesas_Lineas_SEPARow()
            If (Me.Table.ChildRelations("FK_Remesas_Lineas_SEPA_Remesas_Cabecera_SEPA") Is Nothing) Then
                Return New Remesas_Lineas_SEPARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Remesas_Lineas_SEPA_Remesas_Cabecera_SEPA")),Remesas_Lineas_SEPARow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Remesas_Lineas_SEPARow
        Inherits Global.System.Data.DataRow
        
        Private tableRemesas_Lineas_SEPA As Remesas_Lineas_SEPADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_Lineas_SEPA = CType(Me.Table,Remesas_Lineas_SEPADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Num_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Num_RemesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Num_Serie() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Num_SerieColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Num_SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Num_FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Fecha_FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Num_Recibo() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Num_ReciboColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Num_ReciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Codigo_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Nombre_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas_SEPA.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.ImporteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
