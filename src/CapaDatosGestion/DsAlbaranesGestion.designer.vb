Option Strict Off
Option Explicit On

Partial Public Class DsAlbaranesGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlbaranesVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_LineasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnNombre_Almacen = New Global.System.Data.DataColumn("Nombre_Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Almacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnNum_Lote = New Global.System.Data.DataColumn("Num_Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Lote)
            Me.columnUnidades_Lote = New Global.System.Data.DataColumn("Unidades_Lote", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Lote)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnPunto_Verde = New Global.System.Data.DataColumn("Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnPrecio_Coste_PMC = New Global.System.Data.DataColumn("Precio_Coste_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Coste_PMC)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnPrecio_Coste_UPC = New Global.System.Data.DataColumn("Precio_Coste_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Coste_UPC)
            Me.columnImporte_Punto_Verde = New Global.System.Data.DataColumn("Importe_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Punto_Verde)
            Me.columnPorcen_Punto_Verde = New Global.System.Data.DataColumn("Porcen_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Punto_Verde)
            Me.columnPunto_Verde_IncluidoEnPrecio = New Global.System.Data.DataColumn("Punto_Verde_IncluidoEnPrecio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde_IncluidoEnPrecio)
            Me.columnBeneficio_PMC = New Global.System.Data.DataColumn("Beneficio_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficio_PMC)
            Me.columnBeneficio_UPC = New Global.System.Data.DataColumn("Beneficio_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficio_UPC)
            Me.columnCoste_PMC_Unitario = New Global.System.Data.DataColumn("Coste_PMC_Unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_PMC_Unitario)
            Me.columnCoste_UPC_Unitario = New Global.System.Data.DataColumn("Coste_UPC_Unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_UPC_Unitario)
            Me.columnArticulo_Con_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Con_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Con_Trazabilidad)
            Me.columnCodigo_Pedido = New Global.System.Data.DataColumn("Codigo_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pedido)
            Me.columnSerie_Pedido = New Global.System.Data.DataColumn("Serie_Pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Pedido)
            Me.columnLinea_Pedido = New Global.System.Data.DataColumn("Linea_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Pedido)
            Me.columnUnidades_Traspasadas_Pedido = New Global.System.Data.DataColumn("Unidades_Traspasadas_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Traspasadas_Pedido)
            Me.columnEmpleado_TPV = New Global.System.Data.DataColumn("Empleado_TPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_TPV)
            Me.columnAlbaran_Tpv = New Global.System.Data.DataColumn("Albaran_Tpv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaran_Tpv)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnPosicionVisual = New Global.System.Data.DataColumn("PosicionVisual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicionVisual)
            Me.columnArticulo_NSerie = New Global.System.Data.DataColumn("Articulo_NSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_NSerie)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnTemporada_Actual = New Global.System.Data.DataColumn("Temporada_Actual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Actual)
            Me.columnDesglosado = New Global.System.Data.DataColumn("Desglosado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesglosado)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnFecha_Sistema = New Global.System.Data.DataColumn("Fecha_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Sistema)
            Me.columnHora_Sistema = New Global.System.Data.DataColumn("Hora_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Sistema)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Iva = New Global.System.Data.DataColumn("Codigo_Iva", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Iva)
            Me.columnExencionIVA = New Global.System.Data.DataColumn("ExencionIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExencionIVA)
            Me.columnRegimenIvaForzado = New Global.System.Data.DataColumn("RegimenIvaForzado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenIvaForzado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Albaran, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnNombre_Almacen.AllowDBNull = false
            Me.columnNombre_Almacen.MaxLength = 40
            Me.columnArticulo.AllowDBNull = false
            Me.columnUnidades.AllowDBNull = false
            Me.columnNum_Lote.AllowDBNull = false
            Me.columnNum_Lote.MaxLength = 20
            Me.columnUnidades_Lote.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnPunto_Verde.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnPorcen_Iva.AllowDBNull = false
            Me.columnRepresentante.AllowDBNull = false
            Me.columnNombre_Representante.AllowDBNull = false
            Me.columnNombre_Representante.MaxLength = 40
            Me.columnPrecio_Coste_PMC.AllowDBNull = false
            Me.columnIva.AllowDBNull = false
            Me.columnPorcen_Recargo.AllowDBNull = false
            Me.columnPrecio_Coste_UPC.AllowDBNull = false
            Me.columnImporte_Punto_Verde.AllowDBNull = false
            Me.columnPorcen_Punto_Verde.AllowDBNull = false
            Me.columnPunto_Verde_IncluidoEnPrecio.AllowDBNull = false
            Me.columnBeneficio_PMC.AllowDBNull = false
            Me.columnBeneficio_UPC.AllowDBNull = false
            Me.columnCoste_PMC_Unitario.AllowDBNull = false
            Me.columnCoste_UPC_Unitario.AllowDBNull = false
            Me.columnArticulo_Con_Trazabilidad.AllowDBNull = false
            Me.columnCodigo_Pedido.AllowDBNull = false
            Me.columnSerie_Pedido.AllowDBNull = false
            Me.columnSerie_Pedido.MaxLength = 6
            Me.columnLinea_Pedido.AllowDBNull = false
            Me.columnUnidades_Traspasadas_Pedido.AllowDBNull = false
            Me.columnEmpleado_TPV.AllowDBNull = false
            Me.columnAlbaran_Tpv.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnPosicionVisual.AllowDBNull = false
            Me.columnArticulo_NSerie.AllowDBNull = false
            Me.columnArticulo_TyC.AllowDBNull = false
            Me.columnTemporada.AllowDBNull = false
            Me.columnTemporada.MaxLength = 10
            Me.columnTemporada_Actual.AllowDBNull = false
            Me.columnTemporada_Actual.MaxLength = 10
            Me.columnDesglosado.AllowDBNull = false
            Me.columnHora.AllowDBNull = false
            Me.columnFecha_Sistema.AllowDBNull = false
            Me.columnHora_Sistema.AllowDBNull = false
            Me.columnProducto_Servicio.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 55
            Me.columnCodigo_Iva.AllowDBNull = false
            Me.columnExencionIVA.AllowDBNull = false
            Me.columnRegimenIvaForzado.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAlbaranesVenta_LineasRow() As AlbaranesVenta_LineasRow
            Return CType(Me.NewRow,AlbaranesVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesVenta_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AlbaranesVenta_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_LineasRowChanged(Me, New AlbaranesVenta_LineasRowChangeEvent(CType(e.Row,AlbaranesVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AlbaranesVenta_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_LineasRowChanging(Me, New AlbaranesVenta_LineasRowChangeEvent(CType(e.Row,AlbaranesVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AlbaranesVenta_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_LineasRowDeleted(Me, New AlbaranesVenta_LineasRowChangeEvent(CType(e.Row,AlbaranesVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AlbaranesVenta_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_LineasRowDeleting(Me, New AlbaranesVenta_LineasRowChangeEvent(CType(e.Row,AlbaranesVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAlbaranesVenta_LineasRow(ByVal row As AlbaranesVenta_LineasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsAlbaranesGestion = New DsAlbaranesGestion
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AlbaranesVenta_LineasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class AlbaranesVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_CabeceraRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Albaran As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnForma_Pago As Global.System.Data.DataColumn
        
        Private columnCod_Iva1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec1 As Global.System.Data.DataColumn
        
        Private columnBase1 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva1 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec1 As Global.System.Data.DataColumn
        
        Private columnCod_Iva2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec2 As Global.System.Data.DataColumn
        
        Private columnBase2 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva2 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec2 As Global.System.Data.DataColumn
        
        Private columnCod_Iva3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec3 As Global.System.Data.DataColumn
        
        Private columnBase3 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva3 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec3 As Global.System.Data.DataColumn
        
        Private columnCod_Iva4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec4 As Global.System.Data.DataColumn
        
        Private columnBase4 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva4 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec4 As Global.System.Data.DataColumn
        
        Private columnCod_Iva5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec5 As Global.System.Data.DataColumn
        
        Private columnBase5 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva5 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec5 As Global.System.Data.DataColumn
        
        Private columnTotal_Bases As Global.System.Data.DataColumn
        
        Private columnTotal_Ivas As Global.System.Data.DataColumn
        
        Private columnTotal_Rec As Global.System.Data.DataColumn
        
        Private columnTotal_Albaran As Global.System.Data.DataColumn
        
        Private columnDelegacion As Global.System.Data.DataColumn
        
        Private columnAgencia_Transporte As Global.System.Data.DataColumn
        
        Private columnNotas_Albaran1 As Global.System.Data.DataColumn
        
        Private columnNotas_Albaran2 As Global.System.Data.DataColumn
        
        Private columnNotas_Albaran3 As Global.System.Data.DataColumn
        
        Private columnNotas_Albaran4 As Global.System.Data.DataColumn
        
        Private columnNotas_Albaran5 As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion1_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion2_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnProvincia_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        
        Private columnDireccion1_Delegacion As Global.System.Data.DataColumn
        
        Private columnDireccion2_Delegacion As Global.System.Data.DataColumn
        
        Private columnCP_Delegacion As Global.System.Data.DataColumn
        
        Private columnPoblacion_Delegacion As Global.System.Data.DataColumn
        
        Private columnProvincia_Delegacion As Global.System.Data.DataColumn
        
        Private columnEMail_Delegacion As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnForma_Envio As Global.System.Data.DataColumn
        
        Private columnNum_Bultos As Global.System.Data.DataColumn
        
        Private columnTotal_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnFacturado As Global.System.Data.DataColumn
        
        Private columnSerie_Factura As Global.System.Data.DataColumn
        
        Private columnNumero_Factura As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnAlbaran_NO_Valorado As Global.System.Data.DataColumn
        
        Private columnEnviado_Comunicaciones As Global.System.Data.DataColumn
        
        Private columnRecibido_Comunicaciones As Global.System.Data.DataColumn
        
        Private columnEmpleado_TPV As Global.System.Data.DataColumn
        
        Private columnAceptar_Credito_Superado As Global.System.Data.DataColumn
        
        Private columnAlbaran_Tpv As Global.System.Data.DataColumn
        
        Private columnTotal_Beneficio_UPC As Global.System.Data.DataColumn
        
        Private columnTotal_Beneficio_PMC As Global.System.Data.DataColumn
        
        Private columnTarifa_Venta As Global.System.Data.DataColumn
        
        Private columnFra_Rectidicada_Serie As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_NumFactura As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Fecha As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Importe As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Concepto1 As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Concepto2 As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Concepto3 As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnE_Mail As Global.System.Data.DataColumn
        
        Private columnTelefono1_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefono2_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil_Delegacion As Global.System.Data.DataColumn
        
        Private columnFax_Delegacion As Global.System.Data.DataColumn
        
        Private columnEnviado_WebLink As Global.System.Data.DataColumn
        
        Private columnFechaOperacion_Factura As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesVenta_Cabecera"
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
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesVenta_CabeceraRowChanging As AlbaranesVenta_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesVenta_CabeceraRowChanged As AlbaranesVenta_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesVenta_CabeceraRowDeleting As AlbaranesVenta_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesVenta_CabeceraRowDeleted As AlbaranesVenta_CabeceraRowChangeEventHandler
        
    End Class
    
End Class
