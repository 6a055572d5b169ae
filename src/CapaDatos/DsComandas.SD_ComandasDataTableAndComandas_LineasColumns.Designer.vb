Option Strict Off
Option Explicit On

Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SD_ComandasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SD_ComandasRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnNumero_Comanda As Global.System.Data.DataColumn
        
        Private columnCodigo_Repartidor As Global.System.Data.DataColumn
        
        Private columnNombre_Repartidor As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente_SD As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnCodigo_Zona As Global.System.Data.DataColumn
        
        Private columnNombre_Zona As Global.System.Data.DataColumn
        
        Private columnHora_Apertura As Global.System.Data.DataColumn
        
        Private columnDireccion_Entrega As Global.System.Data.DataColumn
        
        Private columnNumero_Puerta_Entrega As Global.System.Data.DataColumn
        
        Private columnTel_Fijo_Cliente As Global.System.Data.DataColumn
        
        Private columnTel_Movil_Cliente As Global.System.Data.DataColumn
        
        Private columnIdWeblink As Global.System.Data.DataColumn
        
        Private columnIdMarketplace As Global.System.Data.DataColumn
        
        Private columnHoraPreparacion As Global.System.Data.DataColumn
        
        Private columnHoraEjecucion As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SD_ComandasRowDeleting As SD_ComandasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SD_ComandasRowDeleted As SD_ComandasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSD_ComandasRow(ByVal row As SD_ComandasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSD_ComandasRow(ByVal Terminal As Decimal, ByVal Numero_Comanda As Decimal, ByVal Codigo_Repartidor As Decimal, ByVal Nombre_Repartidor As String, ByVal Codigo_Cliente_SD As Decimal, ByVal Nombre_Cliente As String, ByVal Codigo_Zona As Decimal, ByVal Nombre_Zona As String, ByVal Hora_Apertura As Date, ByVal Direccion_Entrega As String, ByVal Numero_Puerta_Entrega As String, ByVal Tel_Fijo_Cliente As String, ByVal Tel_Movil_Cliente As String, ByVal IdWeblink As Integer, ByVal IdMarketplace As String, ByVal HoraPreparacion As Date, ByVal HoraEjecucion As Date) As SD_ComandasRow
            Dim rowSD_ComandasRow As SD_ComandasRow = CType(Me.NewRow,SD_ComandasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Numero_Comanda, Codigo_Repartidor, Nombre_Repartidor, Codigo_Cliente_SD, Nombre_Cliente, Codigo_Zona, Nombre_Zona, Hora_Apertura, Direccion_Entrega, Numero_Puerta_Entrega, Tel_Fijo_Cliente, Tel_Movil_Cliente, IdWeblink, IdMarketplace, HoraPreparacion, HoraEjecucion}
            rowSD_ComandasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSD_ComandasRow)
            Return rowSD_ComandasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SD_ComandasDataTable = CType(MyBase.Clone,SD_ComandasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SD_ComandasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNumero_Comanda = MyBase.Columns("Numero_Comanda")
            Me.columnCodigo_Repartidor = MyBase.Columns("Codigo_Repartidor")
            Me.columnNombre_Repartidor = MyBase.Columns("Nombre_Repartidor")
            Me.columnCodigo_Cliente_SD = MyBase.Columns("Codigo_Cliente_SD")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCodigo_Zona = MyBase.Columns("Codigo_Zona")
            Me.columnNombre_Zona = MyBase.Columns("Nombre_Zona")
            Me.columnHora_Apertura = MyBase.Columns("Hora_Apertura")
            Me.columnDireccion_Entrega = MyBase.Columns("Direccion_Entrega")
            Me.columnNumero_Puerta_Entrega = MyBase.Columns("Numero_Puerta_Entrega")
            Me.columnTel_Fijo_Cliente = MyBase.Columns("Tel_Fijo_Cliente")
            Me.columnTel_Movil_Cliente = MyBase.Columns("Tel_Movil_Cliente")
            Me.columnIdWeblink = MyBase.Columns("IdWeblink")
            Me.columnIdMarketplace = MyBase.Columns("IdMarketplace")
            Me.columnHoraPreparacion = MyBase.Columns("HoraPreparacion")
            Me.columnHoraEjecucion = MyBase.Columns("HoraEjecucion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNumero_Comanda = New Global.System.Data.DataColumn("Numero_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Comanda)
            Me.columnCodigo_Repartidor = New Global.System.Data.DataColumn("Codigo_Repartidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Repartidor)
            Me.columnNombre_Repartidor = New Global.System.Data.DataColumn("Nombre_Repartidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Repartidor)
            Me.columnCodigo_Cliente_SD = New Global.System.Data.DataColumn("Codigo_Cliente_SD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente_SD)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCodigo_Zona = New Global.System.Data.DataColumn("Codigo_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona)
            Me.columnNombre_Zona = New Global.System.Data.DataColumn("Nombre_Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Zona)
            Me.columnHora_Apertura = New Global.System.Data.DataColumn("Hora_Apertura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Apertura)
            Me.columnDireccion_Entrega = New Global.System.Data.DataColumn("Direccion_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Entrega)
            Me.columnNumero_Puerta_Entrega = New Global.System.Data.DataColumn("Numero_Puerta_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Puerta_Entrega)
            Me.columnTel_Fijo_Cliente = New Global.System.Data.DataColumn("Tel_Fijo_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo_Cliente)
            Me.columnTel_Movil_Cliente = New Global.System.Data.DataColumn("Tel_Movil_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil_Cliente)
            Me.columnIdWeblink = New Global.System.Data.DataColumn("IdWeblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdWeblink)
            Me.columnIdMarketplace = New Global.System.Data.DataColumn("IdMarketplace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMarketplace)
            Me.columnHoraPreparacion = New Global.System.Data.DataColumn("HoraPreparacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraPreparacion)
            Me.columnHoraEjecucion = New Global.System.Data.DataColumn("HoraEjecucion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraEjecucion)
            Me.columnTerminal.AllowDBNull = false
            Me.columnNumero_Comanda.AllowDBNull = false
            Me.columnCodigo_Repartidor.AllowDBNull = false
            Me.columnNombre_Repartidor.MaxLength = 40
            Me.columnCodigo_Cliente_SD.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnCodigo_Zona.AllowDBNull = false
            Me.columnNombre_Zona.MaxLength = 40
            Me.columnHora_Apertura.AllowDBNull = false
            Me.columnDireccion_Entrega.AllowDBNull = false
            Me.columnDireccion_Entrega.MaxLength = 40
            Me.columnNumero_Puerta_Entrega.AllowDBNull = false
            Me.columnNumero_Puerta_Entrega.MaxLength = 20
            Me.columnTel_Fijo_Cliente.AllowDBNull = false
            Me.columnTel_Fijo_Cliente.MaxLength = 15
            Me.columnTel_Movil_Cliente.AllowDBNull = false
            Me.columnTel_Movil_Cliente.MaxLength = 15
            Me.columnIdWeblink.AllowDBNull = false
            Me.columnIdMarketplace.AllowDBNull = false
            Me.columnIdMarketplace.MaxLength = 15
            Me.columnHoraPreparacion.AllowDBNull = false
            Me.columnHoraEjecucion.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSD_ComandasRow() As SD_ComandasRow
            Return CType(Me.NewRow,SD_ComandasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SD_ComandasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SD_ComandasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SD_ComandasRowChangedEvent) Is Nothing) Then
                RaiseEvent SD_ComandasRowChanged(Me, New SD_ComandasRowChangeEvent(CType(e.Row,SD_ComandasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SD_ComandasRowChangingEvent) Is Nothing) Then
                RaiseEvent SD_ComandasRowChanging(Me, New SD_ComandasRowChangeEvent(CType(e.Row,SD_ComandasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SD_ComandasRowDeletedEvent) Is Nothing) Then
                RaiseEvent SD_ComandasRowDeleted(Me, New SD_ComandasRowChangeEvent(CType(e.Row,SD_ComandasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SD_ComandasRowDeletingEvent) Is Nothing) Then
                RaiseEvent SD_ComandasRowDeleting(Me, New SD_ComandasRowChangeEvent(CType(e.Row,SD_ComandasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSD_ComandasRow(ByVal row As SD_ComandasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsComandas = New DsComandas()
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
            attribute2.FixedValue = "SD_ComandasDataTable"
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
    Partial Public Class Comandas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_LineasRow)
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnSalon_Barra As Global.System.Data.DataColumn
        
        Private columnNumero_Referencia As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnSuplemento As Global.System.Data.DataColumn
        
        Private columnTotal_Sin_Dto_Linea As Global.System.Data.DataColumn
        
        Private columnDto1_Pct As Global.System.Data.DataColumn
        
        Private columnDto2_Pct As Global.System.Data.DataColumn
        
        Private columnDto1_Importe As Global.System.Data.DataColumn
        
        Private columnDto2_Importe As Global.System.Data.DataColumn
        
        Private columnDto1_De_Pct As Global.System.Data.DataColumn
        
        Private columnTotal_Linea As Global.System.Data.DataColumn
        
        Private columnDepartamento As Global.System.Data.DataColumn
        
        Private columnDepartamento_Principal As Global.System.Data.DataColumn
        
        Private columnDescripcion_Modificada As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ticket As Global.System.Data.DataColumn
        
        Private columnDescripcion_Display As Global.System.Data.DataColumn
        
        Private columnDescripcion_Cocina As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnEmpleado As Global.System.Data.DataColumn
        
        Private columnHora As Global.System.Data.DataColumn
        
        Private columnInvitacion As Global.System.Data.DataColumn
        
        Private columnLinea_Apertura_Auto As Global.System.Data.DataColumn
        
        Private columnLinea_Pax_Auto As Global.System.Data.DataColumn
        
        Private columnPersonal As Global.System.Data.DataColumn
        
        Private columnRegalo As Global.System.Data.DataColumn
        
        Private columnHora_Feliz As Global.System.Data.DataColumn
        
        Private columnPrecio_Manual As Global.System.Data.DataColumn
        
        Private columnDto1_Manual As Global.System.Data.DataColumn
        
        Private columnDos_Por_Uno As Global.System.Data.DataColumn
        
        Private columnEntrada As Global.System.Data.DataColumn
        
        Private columnNo_Imprimir_Ticket_Si_Valor_Cero As Global.System.Data.DataColumn
        
        Private columnPrecio_Modificable As Global.System.Data.DataColumn
        
        Private columnConfir_Peso_Importe As Global.System.Data.DataColumn
        
        Private columnNo_Avisar_Si_Precio_O_Unid_Cero As Global.System.Data.DataColumn
        
        Private columnPrecio_Teorico_Venta As Global.System.Data.DataColumn
        
        Private columnPrecio_Sin_Invita As Global.System.Data.DataColumn
        
        Private columnSuplemento_Sin_Invita As Global.System.Data.DataColumn
        
        Private columnDto1_Pct_Sin_Invita As Global.System.Data.DataColumn
        
        Private columnDto1_Importe_Sin_Invita As Global.System.Data.DataColumn
        
        Private columnPMC As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnDescripcion_Base As Global.System.Data.DataColumn
        
        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn
        
        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnDepartamento_Principal_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnPrecio_Teor_Base_Comb As Global.System.Data.DataColumn
        
        Private columnPrecio_Teor_Aux_Comb As Global.System.Data.DataColumn
        
        Private columnPMC_Base_Combinado As Global.System.Data.DataColumn
        
        Private columnUPC_Base_Combinado As Global.System.Data.DataColumn
        
        Private columnPMC_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnUPC_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnNumero_Proporcion As Global.System.Data.DataColumn
        
        Private columnUds_Proporcion As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion As Global.System.Data.DataColumn
        
        Private columnTipo_Venta1 As Global.System.Data.DataColumn
        
        Private columnTipo_Venta2 As Global.System.Data.DataColumn
        
        Private columnTipo_Venta3 As Global.System.Data.DataColumn
        
        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn
        
        Private columnImp_Aux As Global.System.Data.DataColumn
        
        Private columnNivel_Impresion As Global.System.Data.DataColumn
        
        Private columnUds_Impre_Cocina As Global.System.Data.DataColumn
        
        Private columnTipo_Desglose As Global.System.Data.DataColumn
        
        Private columnCodigo_Desglose As Global.System.Data.DataColumn
        
        Private columnCodigo_Desglose_Mitad2 As Global.System.Data.DataColumn
        
        Private columnPLU_Mitad2 As Global.System.Data.DataColumn
        
        Private columnMitad_Base_Comun As Global.System.Data.DataColumn
        
        Private columnPuntos_PLU As Global.System.Data.DataColumn
        
        Private columnPuntos_Por_x_Importe As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalar_x_Puntos As Global.System.Data.DataColumn
        
        Private columnTotal_Puntos_Linea As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalo As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalo_Suplemento As Global.System.Data.DataColumn
        
        Private columnTotal_Puntos_Regalo As Global.System.Data.DataColumn
        
        Private columnListada_Slip As Global.System.Data.DataColumn
        
        Private columnComprobante_Emitido As Global.System.Data.DataColumn
        
        Private columnCreada_Handy As Global.System.Data.DataColumn
        
        Private columnVieneDeLaDivision As Global.System.Data.DataColumn
        
        Private columnVieneDeLaSeparacion As Global.System.Data.DataColumn
        
        Private columnRectificada As Global.System.Data.DataColumn
        
        Private columnTipo_Vip As Global.System.Data.DataColumn
        
        Private columnLinea_Oferta As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_Tda_Aplicada As Global.System.Data.DataColumn
        
        Private columnTipo_Articulo_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnDescrip_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnPrecio_Sin_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnDto1_Pct_Sin_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnDto1_Importe_Sin_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnDto1_De_Pct_Sin_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnPLU_Oferta As Global.System.Data.DataColumn
        
        Private columnEncargo As Global.System.Data.DataColumn
        
        Private columnArticulo_De_Peso As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnTara_Predefinida As Global.System.Data.DataColumn
        
        Private columnRelacionesPublicas As Global.System.Data.DataColumn
        
        Private columnConsumicion As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Cons As Global.System.Data.DataColumn
        
        Private columnNumero_Consumicion As Global.System.Data.DataColumn
        
        Private columnCodigo_Guardarropa As Global.System.Data.DataColumn
        
        Private columnNumero_Percha As Global.System.Data.DataColumn
        
        Private columnTipo_Bono As Global.System.Data.DataColumn
        
        Private columnNumero_Bono As Global.System.Data.DataColumn
        
        Private columnNumero_Elemento_Bono As Global.System.Data.DataColumn
        
        Private columnProducto_Servicio As Global.System.Data.DataColumn
        
        Private columnTipo_Recarga As Global.System.Data.DataColumn
        
        Private columnRecarga_HistTerm As Global.System.Data.DataColumn
        
        Private columnRecarga_HistNum As Global.System.Data.DataColumn
        
        Private columnTyC As Global.System.Data.DataColumn
        
        Private columnTyCD1 As Global.System.Data.DataColumn
        
        Private columnTyCNombre_D1 As Global.System.Data.DataColumn
        
        Private columnTyCDescripcion_D1 As Global.System.Data.DataColumn
        
        Private columnTyCD2 As Global.System.Data.DataColumn
        
        Private columnTyCNombre_D2 As Global.System.Data.DataColumn
        
        Private columnTyCDescripcion_D2 As Global.System.Data.DataColumn
        
        Private columnTyCD3 As Global.System.Data.DataColumn
        
        Private columnTyCNombre_D3 As Global.System.Data.DataColumn
        
        Private columnTyCDescripcion_D3 As Global.System.Data.DataColumn
        
        Private columnRebajas As Global.System.Data.DataColumn
        
        Private columnTemporada As Global.System.Data.DataColumn
        
        Private columnTemporada_Activa As Global.System.Data.DataColumn
        
        Private columnBalanza_Fichero As Global.System.Data.DataColumn
        
        Private columnObligatoriedad_Menu As Global.System.Data.DataColumn
        
        Private columnNum_Transaccion_Balanza As Global.System.Data.DataColumn
        
        Private columnGUID_Item As Global.System.Data.DataColumn
        
        Private columnGUID_Descuento As Global.System.Data.DataColumn
        
        Private columnTerminal_Destino_Separacion As Global.System.Data.DataColumn
        
        Private columnMotivo_Invitacion As Global.System.Data.DataColumn
        
        Private columnLinea_Aparcada As Global.System.Data.DataColumn
        
        Private columnEs_Proporcion As Global.System.Data.DataColumn
        
        Private columnTextoOfertaEnDescripcion As Global.System.Data.DataColumn
        
        Private columnVending As Global.System.Data.DataColumn
        
        Private columnJalsavelnda As Global.System.Data.DataColumn
        
        Private columnPeso_Aproximado As Global.System.Data.DataColumn
        
        Private columnWeblink As Global.System.Data.DataColumn
        
        Private columnSubmesa As Global.System.Data.DataColumn
        
        Private columnEmpleadoQueEfectuaLaInvitacion As Global.System.Data.DataColumn
        
        Private columnLinMenuSupSeparadosAuto As Global.System.Data.DataColumn
        
        Private columnLoyaltyId As Global.System.Data.DataColumn
        
        Private columnRegimenIvaForzado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Lineas"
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
        
    End Class
    
End Class
