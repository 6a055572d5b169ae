Partial Public Class DsClientesSDO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tpv_ClientesSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ClientesSDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCodigo_Calle_Envio = New Global.System.Data.DataColumn("Codigo_Calle_Envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle_Envio)
            Me.columnDireccion_Envio = New Global.System.Data.DataColumn("Direccion_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Envio)
            Me.columnNumero_Envio = New Global.System.Data.DataColumn("Numero_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Envio)
            Me.columnCodigo_Zona_Envio = New Global.System.Data.DataColumn("Codigo_Zona_Envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona_Envio)
            Me.columnDescripcion_Zona_Envio = New Global.System.Data.DataColumn("Descripcion_Zona_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Zona_Envio)
            Me.columnCodigo_Postal_Envio = New Global.System.Data.DataColumn("Codigo_Postal_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal_Envio)
            Me.columnPoblacion_Envio = New Global.System.Data.DataColumn("Poblacion_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Envio)
            Me.columnTel_Fijo_Envio = New Global.System.Data.DataColumn("Tel_Fijo_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo_Envio)
            Me.columnTel_Movil_Envio = New Global.System.Data.DataColumn("Tel_Movil_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil_Envio)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnEntrega_Cliente = New Global.System.Data.DataColumn("Entrega_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrega_Cliente)
            Me.columnNota_Ultimo_Pedido1 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido1)
            Me.columnNota_Ultimo_Pedido2 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido2)
            Me.columnNota_Ultimo_Pedido3 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido3)
            Me.columnNota_Ultimo_Pedido4 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido4)
            Me.columnTipo_Oferta_Calle = New Global.System.Data.DataColumn("Tipo_Oferta_Calle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_Calle)
            Me.columnTipo_Precio_Oferta_Calle = New Global.System.Data.DataColumn("Tipo_Precio_Oferta_Calle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Oferta_Calle)
            Me.columnDto_Oferta_Calle = New Global.System.Data.DataColumn("Dto_Oferta_Calle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Oferta_Calle)
            Me.columnTipo_Oferta_Zona = New Global.System.Data.DataColumn("Tipo_Oferta_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_Zona)
            Me.columnTipo_Precio_Oferta_Zona = New Global.System.Data.DataColumn("Tipo_Precio_Oferta_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Oferta_Zona)
            Me.columnDto_Oferta_Zona = New Global.System.Data.DataColumn("Dto_Oferta_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Oferta_Zona)
            Me.columnCodigo_Zona = New Global.System.Data.DataColumn("Codigo_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona)
            Me.columnCodigo_Calle = New Global.System.Data.DataColumn("Codigo_Calle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnTipo_Ultimo_Consumo = New Global.System.Data.DataColumn("Tipo_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Ultimo_Consumo)
            Me.columnNumero_Ultimo_Consumo = New Global.System.Data.DataColumn("Numero_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ultimo_Consumo)
            Me.columnTerminal_Ultimo_Consumo = New Global.System.Data.DataColumn("Terminal_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Ultimo_Consumo)
            Me.columnFecha_Ultimo_Consumo = New Global.System.Data.DataColumn("Fecha_Ultimo_Consumo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ultimo_Consumo)
            Me.columnImporte_Ultimo_Consumo = New Global.System.Data.DataColumn("Importe_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Ultimo_Consumo)
            Me.columnTotal_Ventas_Mes = New Global.System.Data.DataColumn("Total_Ventas_Mes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas_Mes)
            Me.columnNumero_Ventas_Mes = New Global.System.Data.DataColumn("Numero_Ventas_Mes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_Mes)
            Me.columnMes_Ventas = New Global.System.Data.DataColumn("Mes_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMes_Ventas)
            Me.columnTotal_Ventas_Anyo = New Global.System.Data.DataColumn("Total_Ventas_Anyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas_Anyo)
            Me.columnNumero_Ventas_Anyo = New Global.System.Data.DataColumn("Numero_Ventas_Anyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_Anyo)
            Me.columnAnyo_Ventas = New Global.System.Data.DataColumn("Anyo_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnyo_Ventas)
            Me.columnTotal_Ventas = New Global.System.Data.DataColumn("Total_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas)
            Me.columnNumero_Ventas = New Global.System.Data.DataColumn("Numero_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas)
            Me.columnPerfil_Plus = New Global.System.Data.DataColumn("Perfil_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_Plus)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnEnviar_Documentacion_Email = New Global.System.Data.DataColumn("Enviar_Documentacion_Email", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviar_Documentacion_Email)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnSerie_Ultimo_Consumo = New Global.System.Data.DataColumn("Serie_Ultimo_Consumo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Ultimo_Consumo)
            Me.columnCodigoPaisResidencia_Cliente = New Global.System.Data.DataColumn("CodigoPaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPaisResidencia_Cliente)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnNombre.AllowDBNull = false
            Me.columnNombre.MaxLength = 40
            Me.columnCodigo_Calle_Envio.AllowDBNull = false
            Me.columnDireccion_Envio.AllowDBNull = false
            Me.columnDireccion_Envio.MaxLength = 40
            Me.columnNumero_Envio.AllowDBNull = false
            Me.columnNumero_Envio.MaxLength = 20
            Me.columnCodigo_Zona_Envio.ReadOnly = true
            Me.columnDescripcion_Zona_Envio.MaxLength = 40
            Me.columnCodigo_Postal_Envio.AllowDBNull = false
            Me.columnCodigo_Postal_Envio.MaxLength = 10
            Me.columnPoblacion_Envio.AllowDBNull = false
            Me.columnPoblacion_Envio.MaxLength = 40
            Me.columnTel_Fijo_Envio.AllowDBNull = false
            Me.columnTel_Fijo_Envio.MaxLength = 15
            Me.columnTel_Movil_Envio.AllowDBNull = false
            Me.columnTel_Movil_Envio.MaxLength = 15
            Me.columnTel_Fijo.AllowDBNull = false
            Me.columnTel_Fijo.MaxLength = 15
            Me.columnTel_Movil.AllowDBNull = false
            Me.columnTel_Movil.MaxLength = 15
            Me.columnNif.AllowDBNull = false
            Me.columnNif.MaxLength = 15
            Me.columnEntrega_Cliente.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido1.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido1.MaxLength = 35
            Me.columnNota_Ultimo_Pedido2.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido2.MaxLength = 35
            Me.columnNota_Ultimo_Pedido3.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido3.MaxLength = 35
            Me.columnNota_Ultimo_Pedido4.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido4.MaxLength = 35
            Me.columnCodigo_Zona.ReadOnly = true
            Me.columnCodigo_Calle.AllowDBNull = false
            Me.columnDireccion.AllowDBNull = false
            Me.columnDireccion.MaxLength = 40
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.MaxLength = 20
            Me.columnCodigo_Postal.AllowDBNull = false
            Me.columnCodigo_Postal.MaxLength = 10
            Me.columnPoblacion.AllowDBNull = false
            Me.columnPoblacion.MaxLength = 40
            Me.columnTipo_Ultimo_Consumo.AllowDBNull = false
            Me.columnNumero_Ultimo_Consumo.AllowDBNull = false
            Me.columnTerminal_Ultimo_Consumo.AllowDBNull = false
            Me.columnFecha_Ultimo_Consumo.AllowDBNull = false
            Me.columnImporte_Ultimo_Consumo.AllowDBNull = false
            Me.columnTotal_Ventas_Mes.AllowDBNull = false
            Me.columnNumero_Ventas_Mes.AllowDBNull = false
            Me.columnMes_Ventas.AllowDBNull = false
            Me.columnTotal_Ventas_Anyo.AllowDBNull = false
            Me.columnNumero_Ventas_Anyo.AllowDBNull = false
            Me.columnAnyo_Ventas.AllowDBNull = false
            Me.columnTotal_Ventas.AllowDBNull = false
            Me.columnNumero_Ventas.AllowDBNull = false
            Me.columnPerfil_Plus.AllowDBNull = false
            Me.columnE_Mail.AllowDBNull = false
            Me.columnE_Mail.MaxLength = 60
            Me.columnEnviar_Documentacion_Email.AllowDBNull = false
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
            Me.columnSerie_Ultimo_Consumo.AllowDBNull = false
            Me.columnSerie_Ultimo_Consumo.MaxLength = 50
            Me.columnCodigoPaisResidencia_Cliente.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTpv_ClientesSDRow() As Tpv_ClientesSDRow
            Return CType(Me.NewRow,Tpv_ClientesSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ClientesSDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ClientesSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tpv_ClientesSDRowChangedEvent) Is Nothing) Then
                RaiseEvent Tpv_ClientesSDRowChanged(Me, New Tpv_ClientesSDRowChangeEvent(CType(e.Row,Tpv_ClientesSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tpv_ClientesSDRowChangingEvent) Is Nothing) Then
                RaiseEvent Tpv_ClientesSDRowChanging(Me, New Tpv_ClientesSDRowChangeEvent(CType(e.Row,Tpv_ClientesSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tpv_ClientesSDRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tpv_ClientesSDRowDeleted(Me, New Tpv_ClientesSDRowChangeEvent(CType(e.Row,Tpv_ClientesSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tpv_ClientesSDRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tpv_ClientesSDRowDeleting(Me, New Tpv_ClientesSDRowChangeEvent(CType(e.Row,Tpv_ClientesSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTpv_ClientesSDRow(ByVal row As Tpv_ClientesSDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsClientesSDO = New DsClientesSDO()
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
            attribute2.FixedValue = "Tpv_ClientesSDDataTable"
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
    Partial Public Class Clientes_SDORow
        Inherits Global.System.Data.DataRow
        
        Private tableClientes_SDO As Clientes_SDODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes_SDO = CType(Me.Table,Clientes_SDODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableClientes_SDO.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableClientes_SDO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.NombreColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo_Calle() As Decimal
            Get
                Return CType(Me(Me.tableClientes_SDO.Codigo_CalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableClientes_SDO.Codigo_CalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Direccion() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.DireccionColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Numero() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.NumeroColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo_Postal() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Codigo_PostalColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Codigo_PostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poblacion() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.PoblacionColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.PoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel_Fijo() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Tel_FijoColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Tel_FijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel_Movil() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Tel_MovilColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Tel_MovilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nif() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.NifColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.NifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notas() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.NotasColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.NotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo_Calle_Envio() As Decimal
            Get
                Return CType(Me(Me.tableClientes_SDO.Codigo_Calle_EnvioColumn),Decimal)
            End Get
            Set
                Me(Me.tableClientes_SDO.Codigo_Calle_EnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Direccion_Envio() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Direccion_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Direccion_EnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Numero_Envio() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Numero_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Numero_EnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo_Postal_Envio() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Codigo_Postal_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Codigo_Postal_EnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poblacion_Envio() As String
            Get
                Return CType(Me(Me.tableClientes_SDO.Poblacion_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableClientes_SDO.Poblacion_EnvioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
