Option Strict Off
Option Explicit On

Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocImpresionAuxRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTerminal_Desc = New Global.System.Data.DataColumn("Terminal_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Desc)
            Me.columnCliente_Nombre_Comercial = New Global.System.Data.DataColumn("Cliente_Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Nombre_Comercial)
            Me.columnCliente_Provincia = New Global.System.Data.DataColumn("Cliente_Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Provincia)
            Me.columnSalon_Desc = New Global.System.Data.DataColumn("Salon_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Desc)
            Me.columnComentario_Repeticiones_TicFac = New Global.System.Data.DataColumn("Comentario_Repeticiones_TicFac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Repeticiones_TicFac)
            Me.columnTexto_Emision_Comprobante = New Global.System.Data.DataColumn("Texto_Emision_Comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Emision_Comprobante)
            Me.columnTotal_Bases = New Global.System.Data.DataColumn("Total_Bases", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bases)
            Me.columnTotal_IVAS = New Global.System.Data.DataColumn("Total_IVAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVAS)
            Me.columnAgrupacion1 = New Global.System.Data.DataColumn("Agrupacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion1)
            Me.columnAgrupacion2 = New Global.System.Data.DataColumn("Agrupacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion2)
            Me.columnAgrupacion3 = New Global.System.Data.DataColumn("Agrupacion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion3)
            Me.columnEmpleado_Cierre_Nombre = New Global.System.Data.DataColumn("Empleado_Cierre_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre_Nombre)
            Me.columnRepartidor_Nombre = New Global.System.Data.DataColumn("Repartidor_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidor_Nombre)
            Me.columnCliente_SDO_Nota_Ultimo_Pedido1 = New Global.System.Data.DataColumn("Cliente_SDO_Nota_Ultimo_Pedido1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_SDO_Nota_Ultimo_Pedido1)
            Me.columnCliente_SDO_Nota_Ultimo_Pedido2 = New Global.System.Data.DataColumn("Cliente_SDO_Nota_Ultimo_Pedido2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_SDO_Nota_Ultimo_Pedido2)
            Me.columnCliente_SDO_Nota_Ultimo_Pedido3 = New Global.System.Data.DataColumn("Cliente_SDO_Nota_Ultimo_Pedido3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_SDO_Nota_Ultimo_Pedido3)
            Me.columnCliente_SDO_Nota_Ultimo_Pedido4 = New Global.System.Data.DataColumn("Cliente_SDO_Nota_Ultimo_Pedido4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_SDO_Nota_Ultimo_Pedido4)
            Me.columnZona_SDO_Descripcion = New Global.System.Data.DataColumn("Zona_SDO_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona_SDO_Descripcion)
            Me.columnEmpleado_Apertura_Nombre = New Global.System.Data.DataColumn("Empleado_Apertura_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Apertura_Nombre)
            Me.columnImporte_Por_Comensal = New Global.System.Data.DataColumn("Importe_Por_Comensal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Por_Comensal)
            Me.columnTerminal_Texto_Consumicion = New Global.System.Data.DataColumn("Terminal_Texto_Consumicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Texto_Consumicion)
            Me.columnCliente_Tel_Fijo = New Global.System.Data.DataColumn("Cliente_Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Tel_Fijo)
            Me.columnCliente_Tel_Movil = New Global.System.Data.DataColumn("Cliente_Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Tel_Movil)
            Me.columnCliente_SDO_Tel_Fijo = New Global.System.Data.DataColumn("Cliente_SDO_Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_SDO_Tel_Fijo)
            Me.columnCliente_SDO_Tel_Movil = New Global.System.Data.DataColumn("Cliente_SDO_Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_SDO_Tel_Movil)
            Me.columnBavel_Comentario1 = New Global.System.Data.DataColumn("Bavel_Comentario1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBavel_Comentario1)
            Me.columnBavel_Comentario2 = New Global.System.Data.DataColumn("Bavel_Comentario2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBavel_Comentario2)
            Me.columnBavel_Comentario3 = New Global.System.Data.DataColumn("Bavel_Comentario3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBavel_Comentario3)
            Me.columnCliente_PrefijoIBAN = New Global.System.Data.DataColumn("Cliente_PrefijoIBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_PrefijoIBAN)
            Me.columnCliente_CuentaCorriente = New Global.System.Data.DataColumn("Cliente_CuentaCorriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_CuentaCorriente)
            Me.columnCliente_CCC_Mascara = New Global.System.Data.DataColumn("Cliente_CCC_Mascara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_CCC_Mascara)
            Me.columnCliente_Nota_Ultimo_Pedido1_SDO = New Global.System.Data.DataColumn("Cliente_Nota_Ultimo_Pedido1_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Nota_Ultimo_Pedido1_SDO)
            Me.columnCliente_Nota_Ultimo_Pedido2_SDO = New Global.System.Data.DataColumn("Cliente_Nota_Ultimo_Pedido2_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Nota_Ultimo_Pedido2_SDO)
            Me.columnCliente_Nota_Ultimo_Pedido3_SDO = New Global.System.Data.DataColumn("Cliente_Nota_Ultimo_Pedido3_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Nota_Ultimo_Pedido3_SDO)
            Me.columnCliente_Nota_Ultimo_Pedido4_SDO = New Global.System.Data.DataColumn("Cliente_Nota_Ultimo_Pedido4_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Nota_Ultimo_Pedido4_SDO)
            Me.columnIdWeblink = New Global.System.Data.DataColumn("IdWeblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdWeblink)
            Me.columnIdMarketplace = New Global.System.Data.DataColumn("IdMarketplace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMarketplace)
            Me.columnImporte_Agrupacion1 = New Global.System.Data.DataColumn("Importe_Agrupacion1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Agrupacion1)
            Me.columnImporte_Agrupacion2 = New Global.System.Data.DataColumn("Importe_Agrupacion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Agrupacion2)
            Me.columnImporte_Agrupacion3 = New Global.System.Data.DataColumn("Importe_Agrupacion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Agrupacion3)
            Me.columnCodBarrasAparcar = New Global.System.Data.DataColumn("CodBarrasAparcar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBarrasAparcar)
            Me.columnImporte_Dto_Lineas = New Global.System.Data.DataColumn("Importe_Dto_Lineas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Dto_Lineas)
            Me.columnImporte_Dto_Total = New Global.System.Data.DataColumn("Importe_Dto_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Dto_Total)
            Me.columnComent_Seg_Imp_1 = New Global.System.Data.DataColumn("Coment_Seg_Imp_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent_Seg_Imp_1)
            Me.columnComent_Seg_Imp_2 = New Global.System.Data.DataColumn("Coment_Seg_Imp_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent_Seg_Imp_2)
            Me.columnComent_Seg_Imp_3 = New Global.System.Data.DataColumn("Coment_Seg_Imp_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent_Seg_Imp_3)
            Me.columnComent_Seg_Imp_4 = New Global.System.Data.DataColumn("Coment_Seg_Imp_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent_Seg_Imp_4)
            Me.columnYoin_Codigo = New Global.System.Data.DataColumn("Yoin_Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoin_Codigo)
            Me.columnYoin_Puntos = New Global.System.Data.DataColumn("Yoin_Puntos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoin_Puntos)
            Me.columnJWTImpresion = New Global.System.Data.DataColumn("JWTImpresion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJWTImpresion)
            Me.columnUrlAutofactura = New Global.System.Data.DataColumn("UrlAutofactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlAutofactura)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.columnUrlReviews = New Global.System.Data.DataColumn("UrlReviews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlReviews)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 10
            Me.columnNumero.AllowDBNull = false
            Me.columnTerminal_Desc.MaxLength = 40
            Me.columnCliente_Nombre_Comercial.MaxLength = 40
            Me.columnCliente_Provincia.MaxLength = 40
            Me.columnSalon_Desc.MaxLength = 40
            Me.columnComentario_Repeticiones_TicFac.MaxLength = 40
            Me.columnTexto_Emision_Comprobante.MaxLength = 40
            Me.columnAgrupacion1.AllowDBNull = false
            Me.columnAgrupacion1.MaxLength = 40
            Me.columnAgrupacion2.AllowDBNull = false
            Me.columnAgrupacion2.MaxLength = 40
            Me.columnAgrupacion3.AllowDBNull = false
            Me.columnAgrupacion3.MaxLength = 40
            Me.columnEmpleado_Cierre_Nombre.MaxLength = 40
            Me.columnRepartidor_Nombre.MaxLength = 40
            Me.columnCliente_SDO_Nota_Ultimo_Pedido1.MaxLength = 35
            Me.columnCliente_SDO_Nota_Ultimo_Pedido2.MaxLength = 35
            Me.columnCliente_SDO_Nota_Ultimo_Pedido3.MaxLength = 35
            Me.columnCliente_SDO_Nota_Ultimo_Pedido4.MaxLength = 35
            Me.columnZona_SDO_Descripcion.MaxLength = 40
            Me.columnEmpleado_Apertura_Nombre.MaxLength = 40
            Me.columnTerminal_Texto_Consumicion.MaxLength = 25
            Me.columnCliente_Tel_Fijo.MaxLength = 15
            Me.columnCliente_Tel_Movil.MaxLength = 15
            Me.columnCliente_SDO_Tel_Fijo.MaxLength = 15
            Me.columnCliente_SDO_Tel_Movil.MaxLength = 15
            Me.columnBavel_Comentario1.MaxLength = 50
            Me.columnBavel_Comentario2.MaxLength = 50
            Me.columnBavel_Comentario3.MaxLength = 50
            Me.columnCliente_PrefijoIBAN.MaxLength = 4
            Me.columnCliente_CuentaCorriente.MaxLength = 20
            Me.columnCliente_CCC_Mascara.MaxLength = 25
            Me.columnCliente_Nota_Ultimo_Pedido1_SDO.MaxLength = 35
            Me.columnCliente_Nota_Ultimo_Pedido2_SDO.MaxLength = 35
            Me.columnCliente_Nota_Ultimo_Pedido3_SDO.MaxLength = 35
            Me.columnCliente_Nota_Ultimo_Pedido4_SDO.MaxLength = 35
            Me.columnIdWeblink.AllowDBNull = false
            Me.columnIdMarketplace.AllowDBNull = false
            Me.columnIdMarketplace.MaxLength = 15
            Me.columnImporte_Agrupacion1.DefaultValue = CType(0,Decimal)
            Me.columnImporte_Agrupacion2.DefaultValue = CType(0,Decimal)
            Me.columnImporte_Agrupacion3.DefaultValue = CType(0,Decimal)
            Me.columnCodBarrasAparcar.AllowDBNull = false
            Me.columnCodBarrasAparcar.DefaultValue = CType("",String)
            Me.columnComent_Seg_Imp_1.DefaultValue = CType("",String)
            Me.columnComent_Seg_Imp_2.Caption = "Coment_Seg_Imp_1"
            Me.columnComent_Seg_Imp_2.DefaultValue = CType("",String)
            Me.columnComent_Seg_Imp_3.Caption = "Coment_Seg_Imp_1"
            Me.columnComent_Seg_Imp_3.DefaultValue = CType("",String)
            Me.columnComent_Seg_Imp_4.DefaultValue = CType("",String)
            Me.columnYoin_Codigo.MaxLength = 256
            Me.columnYoin_Puntos.DefaultValue = CType(0,Integer)
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocImpresionAuxRow() As DocImpresionAuxRow
            Return CType(Me.NewRow,DocImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocImpresionAuxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocImpresionAuxRowChanged(Me, New DocImpresionAuxRowChangeEvent(CType(e.Row,DocImpresionAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocImpresionAuxRowChanging(Me, New DocImpresionAuxRowChangeEvent(CType(e.Row,DocImpresionAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocImpresionAuxRowDeleted(Me, New DocImpresionAuxRowChangeEvent(CType(e.Row,DocImpresionAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocImpresionAuxRowDeleting(Me, New DocImpresionAuxRowChangeEvent(CType(e.Row,DocImpresionAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDocImpresionAuxRow(ByVal row As DocImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDocumentos = New DsDocumentos()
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
            attribute2.FixedValue = "DocImpresionAuxDataTable"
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
    Partial Public Class Documentos_TratamientosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_TratamientosRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnLinea_Documentos As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnTotal_Linea As Global.System.Data.DataColumn
        
        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnInvitacion As Global.System.Data.DataColumn
        
        Private columnPersonal As Global.System.Data.DataColumn
        
        Private columnPLU_Principal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentos_Tratamientos"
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
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Linea_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Documentos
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
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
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
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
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
        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_TratamientosRowChanging As Documentos_TratamientosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_TratamientosRowChanged As Documentos_TratamientosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_TratamientosRowDeleting As Documentos_TratamientosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_TratamientosRowDeleted As Documentos_TratamientosRowChangeEventHandler
        
    End Class
    
End Class
