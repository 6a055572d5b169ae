Option Strict Off
Option Explicit On

Partial Public Class DsLectorPrecios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LectorPrecio_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_ArticulosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipo_Envase_Unidad = New Global.System.Data.DataColumn("Tipo_Envase_Unidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Envase_Unidad)
            Me.columnProporcion_Ud_Superior = New Global.System.Data.DataColumn("Proporcion_Ud_Superior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProporcion_Ud_Superior)
            Me.columnPrecio_Venta_Ud_Superior = New Global.System.Data.DataColumn("Precio_Venta_Ud_Superior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Venta_Ud_Superior)
            Me.columnDescripcion_Display = New Global.System.Data.DataColumn("Descripcion_Display", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Display)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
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
            Me.columnEs_Peso = New Global.System.Data.DataColumn("Es_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Peso)
            Me.columnEs_Articulo_Con_Puntos = New Global.System.Data.DataColumn("Es_Articulo_Con_Puntos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Con_Puntos)
            Me.columnPuntos_Extra = New Global.System.Data.DataColumn("Puntos_Extra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Extra)
            Me.columnFecha_Inicial_Oferta = New Global.System.Data.DataColumn("Fecha_Inicial_Oferta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial_Oferta)
            Me.columnFecha_Final_Oferta = New Global.System.Data.DataColumn("Fecha_Final_Oferta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Oferta)
            Me.columnTipo_Oferta_Activa = New Global.System.Data.DataColumn("Tipo_Oferta_Activa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_Activa)
            Me.columnOferta1_Precio = New Global.System.Data.DataColumn("Oferta1_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_Precio)
            Me.columnOferta1_Dto = New Global.System.Data.DataColumn("Oferta1_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_Dto)
            Me.columnOferta2_Cada_x_Uds = New Global.System.Data.DataColumn("Oferta2_Cada_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Cada_x_Uds)
            Me.columnOferta2_x_Uds_Regalo = New Global.System.Data.DataColumn("Oferta2_x_Uds_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_x_Uds_Regalo)
            Me.columnOferta2_Plu_Regalo = New Global.System.Data.DataColumn("Oferta2_Plu_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Plu_Regalo)
            Me.columnOferta2_Descrip_Regalo = New Global.System.Data.DataColumn("Oferta2_Descrip_Regalo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Descrip_Regalo)
            Me.columnOferta3_Primeras_x_Uds = New Global.System.Data.DataColumn("Oferta3_Primeras_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Primeras_x_Uds)
            Me.columnOferta3_TipoPrecio_Primeras = New Global.System.Data.DataColumn("Oferta3_TipoPrecio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_TipoPrecio_Primeras)
            Me.columnOferta3_Precio_Primeras = New Global.System.Data.DataColumn("Oferta3_Precio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Precio_Primeras)
            Me.columnOferta3_Siguientes_x_Uds = New Global.System.Data.DataColumn("Oferta3_Siguientes_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Siguientes_x_Uds)
            Me.columnOferta3_Precio_Siguientes = New Global.System.Data.DataColumn("Oferta3_Precio_Siguientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Precio_Siguientes)
            Me.columnOferta4_Cada_x_Uds = New Global.System.Data.DataColumn("Oferta4_Cada_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta4_Cada_x_Uds)
            Me.columnOferta4_Precio = New Global.System.Data.DataColumn("Oferta4_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta4_Precio)
            Me.columnPrecio_Rebajas_1 = New Global.System.Data.DataColumn("Precio_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_1)
            Me.columnPrecio_Rebajas_2 = New Global.System.Data.DataColumn("Precio_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_2)
            Me.columnPrecio_Rebajas_3 = New Global.System.Data.DataColumn("Precio_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_3)
            Me.columnDto_Rebajas_1 = New Global.System.Data.DataColumn("Dto_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_1)
            Me.columnDto_Rebajas_2 = New Global.System.Data.DataColumn("Dto_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_2)
            Me.columnDto_Rebajas_3 = New Global.System.Data.DataColumn("Dto_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_3)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
            Me.columnActivar_DefinicionTyC_1 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_1)
            Me.columnActivar_DefinicionTyC_2 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_2)
            Me.columnActivar_DefinicionTyC_3 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_3)
            Me.columnNombre_DefinicionTyC_1 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_1)
            Me.columnNombre_DefinicionTyC_2 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_2)
            Me.columnNombre_DefinicionTyC_3 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_3)
            Me.columnArticulo_ConRebajas = New Global.System.Data.DataColumn("Articulo_ConRebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_ConRebajas)
            Me.columnAplicar_Precio_PorTyc = New Global.System.Data.DataColumn("Aplicar_Precio_PorTyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_PorTyc)
            Me.columnEs_Vendible = New Global.System.Data.DataColumn("Es_Vendible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Vendible)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnTipo_Envase_Unidad.AllowDBNull = false
            Me.columnTipo_Envase_Unidad.MaxLength = 40
            Me.columnProporcion_Ud_Superior.AllowDBNull = false
            Me.columnPrecio_Venta_Ud_Superior.AllowDBNull = false
            Me.columnDescripcion_Display.AllowDBNull = false
            Me.columnDescripcion_Display.MaxLength = 40
            Me.columnDescripcion_Ticket.AllowDBNull = false
            Me.columnDescripcion_Ticket.MaxLength = 40
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnEs_Peso.AllowDBNull = false
            Me.columnEs_Articulo_Con_Puntos.AllowDBNull = false
            Me.columnPuntos_Extra.AllowDBNull = false
            Me.columnFecha_Inicial_Oferta.AllowDBNull = false
            Me.columnFecha_Final_Oferta.AllowDBNull = false
            Me.columnTipo_Oferta_Activa.AllowDBNull = false
            Me.columnOferta1_Precio.AllowDBNull = false
            Me.columnOferta1_Dto.AllowDBNull = false
            Me.columnOferta2_Cada_x_Uds.AllowDBNull = false
            Me.columnOferta2_x_Uds_Regalo.AllowDBNull = false
            Me.columnOferta2_Plu_Regalo.AllowDBNull = false
            Me.columnOferta2_Descrip_Regalo.AllowDBNull = false
            Me.columnOferta2_Descrip_Regalo.MaxLength = 8
            Me.columnOferta3_Primeras_x_Uds.AllowDBNull = false
            Me.columnOferta3_TipoPrecio_Primeras.AllowDBNull = false
            Me.columnOferta3_Precio_Primeras.AllowDBNull = false
            Me.columnOferta3_Siguientes_x_Uds.AllowDBNull = false
            Me.columnOferta3_Precio_Siguientes.AllowDBNull = false
            Me.columnOferta4_Cada_x_Uds.AllowDBNull = false
            Me.columnOferta4_Precio.AllowDBNull = false
            Me.columnPrecio_Rebajas_1.AllowDBNull = false
            Me.columnPrecio_Rebajas_2.AllowDBNull = false
            Me.columnPrecio_Rebajas_3.AllowDBNull = false
            Me.columnDto_Rebajas_1.AllowDBNull = false
            Me.columnDto_Rebajas_2.AllowDBNull = false
            Me.columnDto_Rebajas_3.AllowDBNull = false
            Me.columnArticulo_TyC.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_1.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_2.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_3.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_1.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_1.MaxLength = 10
            Me.columnNombre_DefinicionTyC_2.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_2.MaxLength = 10
            Me.columnNombre_DefinicionTyC_3.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_3.MaxLength = 10
            Me.columnArticulo_ConRebajas.AllowDBNull = false
            Me.columnAplicar_Precio_PorTyc.AllowDBNull = false
            Me.columnEs_Vendible.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLectorPrecio_ArticulosRow() As LectorPrecio_ArticulosRow
            Return CType(Me.NewRow,LectorPrecio_ArticulosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_ArticulosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_ArticulosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LectorPrecio_ArticulosRowChanged(Me, New LectorPrecio_ArticulosRowChangeEvent(CType(e.Row,LectorPrecio_ArticulosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LectorPrecio_ArticulosRowChanging(Me, New LectorPrecio_ArticulosRowChangeEvent(CType(e.Row,LectorPrecio_ArticulosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LectorPrecio_ArticulosRowDeleted(Me, New LectorPrecio_ArticulosRowChangeEvent(CType(e.Row,LectorPrecio_ArticulosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LectorPrecio_ArticulosRowDeleting(Me, New LectorPrecio_ArticulosRowChangeEvent(CType(e.Row,LectorPrecio_ArticulosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLectorPrecio_ArticulosRow(ByVal row As LectorPrecio_ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsLectorPrecios = New DsLectorPrecios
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
            attribute2.FixedValue = "LectorPrecio_ArticulosDataTable"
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
    Partial Public Class LectorPrecio_ArticulosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_ArticulosPerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnVendible As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnDescripcion_Display As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ticket As Global.System.Data.DataColumn
        
        Private columnEs_Peso As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        Private columnArticulo_Con_Puntos As Global.System.Data.DataColumn
        
        Private columnPuntos_Extras As Global.System.Data.DataColumn
        
        Private columnFecha_Inicial_Oferta As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Oferta As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_Activa As Global.System.Data.DataColumn
        
        Private columnOferta1_Precio As Global.System.Data.DataColumn
        
        Private columnOferta1_Dto As Global.System.Data.DataColumn
        
        Private columnOferta2_Cada_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta2_x_Uds_Regalo As Global.System.Data.DataColumn
        
        Private columnOferta2_Plu_Regalo As Global.System.Data.DataColumn
        
        Private columnOferta2_Descrip_Regalo As Global.System.Data.DataColumn
        
        Private columnOferta3_Primeras_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta3_TipoPrecio_Primeras As Global.System.Data.DataColumn
        
        Private columnOferta3_Precio_Primeras As Global.System.Data.DataColumn
        
        Private columnOferta3_Siguientes_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta3_Precio_Siguientes As Global.System.Data.DataColumn
        
        Private columnOferta4_Cada_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta4_Precio As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnArticulo_ConRebajas As Global.System.Data.DataColumn
        
        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_ArticulosPerfil"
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
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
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
        Public ReadOnly Property VendibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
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
        Public ReadOnly Property Descripcion_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Display
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Descripcion_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ticket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Es_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Peso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_ArticulosPerfilRowChanging As LectorPrecio_ArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_ArticulosPerfilRowChanged As LectorPrecio_ArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_ArticulosPerfilRowDeleting As LectorPrecio_ArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LectorPrecio_ArticulosPerfilRowDeleted As LectorPrecio_ArticulosPerfilRowChangeEventHandler
        
    End Class
    
End Class
