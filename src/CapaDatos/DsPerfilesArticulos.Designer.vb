Partial Public Class DsPerfilesArticulos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Departamentos_PerfilesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Departamentos_PerfilesRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnPosicion As Global.System.Data.DataColumn
        
        Private columnCod_Departamento As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnDesc_Grafico_Lin1 As Global.System.Data.DataColumn
        
        Private columnDesc_Grafico_Lin2 As Global.System.Data.DataColumn
        
        Private columnDesc_Grafico_Lin3 As Global.System.Data.DataColumn
        
        Private columnNivel_Impresion As Global.System.Data.DataColumn
        
        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn
        
        Private columnColor_Fondo As Global.System.Data.DataColumn
        
        Private columnColor_Letra As Global.System.Data.DataColumn
        
        Private columnCon_Subdepartamentos As Global.System.Data.DataColumn
        
        Private columnTamanyo_Plus As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Departamentos_PerfilesRowChanging As Departamentos_PerfilesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Departamentos_PerfilesRowChanged As Departamentos_PerfilesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Departamentos_PerfilesRowDeleting As Departamentos_PerfilesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Departamentos_PerfilesRowDeleted As Departamentos_PerfilesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnDesc_Grafico_Lin1 = MyBase.Columns("Desc_Grafico_Lin1")
            Me.columnDesc_Grafico_Lin2 = MyBase.Columns("Desc_Grafico_Lin2")
            Me.columnDesc_Grafico_Lin3 = MyBase.Columns("Desc_Grafico_Lin3")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
            Me.columnCon_Subdepartamentos = MyBase.Columns("Con_Subdepartamentos")
            Me.columnTamanyo_Plus = MyBase.Columns("Tamanyo_Plus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDesc_Grafico_Lin1 = New Global.System.Data.DataColumn("Desc_Grafico_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1)
            Me.columnDesc_Grafico_Lin2 = New Global.System.Data.DataColumn("Desc_Grafico_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2)
            Me.columnDesc_Grafico_Lin3 = New Global.System.Data.DataColumn("Desc_Grafico_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.columnCon_Subdepartamentos = New Global.System.Data.DataColumn("Con_Subdepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_Subdepartamentos)
            Me.columnTamanyo_Plus = New Global.System.Data.DataColumn("Tamanyo_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_Plus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnLinea}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnPosicion.AllowDBNull = false
            Me.columnCod_Departamento.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnDescripcion_Abreviada.AllowDBNull = false
            Me.columnDescripcion_Abreviada.MaxLength = 10
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnDesc_Grafico_Lin1.AllowDBNull = false
            Me.columnDesc_Grafico_Lin1.MaxLength = 7
            Me.columnDesc_Grafico_Lin2.AllowDBNull = false
            Me.columnDesc_Grafico_Lin2.MaxLength = 7
            Me.columnDesc_Grafico_Lin3.AllowDBNull = false
            Me.columnDesc_Grafico_Lin3.MaxLength = 7
            Me.columnNivel_Impresion.AllowDBNull = false
            Me.columnTipo_Agrupacion_General.AllowDBNull = false
            Me.columnColor_Fondo.AllowDBNull = false
            Me.columnColor_Letra.AllowDBNull = false
            Me.columnCon_Subdepartamentos.AllowDBNull = false
            Me.columnTamanyo_Plus.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDepartamentos_PerfilesRow() As Departamentos_PerfilesRow
            Return CType(Me.NewRow,Departamentos_PerfilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Departamentos_PerfilesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Departamentos_PerfilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Departamentos_PerfilesRowChangedEvent) Is Nothing) Then
                RaiseEvent Departamentos_PerfilesRowChanged(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Departamentos_PerfilesRowChangingEvent) Is Nothing) Then
                RaiseEvent Departamentos_PerfilesRowChanging(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Departamentos_PerfilesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Departamentos_PerfilesRowDeleted(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Departamentos_PerfilesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Departamentos_PerfilesRowDeleting(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDepartamentos_PerfilesRow(ByVal row As Departamentos_PerfilesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPerfilesArticulos = New DsPerfilesArticulos()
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
            attribute2.FixedValue = "Departamentos_PerfilesDataTable"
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
    Partial Public Class Articulos_PerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_PerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnPosicion_Pantalla As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCod_Depto_Venta As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ticket As Global.System.Data.DataColumn
        
        Private columnDescripcion_Display As Global.System.Data.DataColumn
        
        Private columnDescripcion_Cocina As Global.System.Data.DataColumn
        
        Private columnDescripcion_Graf_Lin_1 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Graf_Lin_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Graf_Lin_3 As Global.System.Data.DataColumn
        
        Private columnColor_Fondo As Global.System.Data.DataColumn
        
        Private columnColor_Letra As Global.System.Data.DataColumn
        
        Private columnCod_Iva_Venta As Global.System.Data.DataColumn
        
        Private columnImpresoras_Aux As Global.System.Data.DataColumn
        
        Private columnVendible As Global.System.Data.DataColumn
        
        Private columnDescripcion_Libre As Global.System.Data.DataColumn
        
        Private columnConfimacion_Precio As Global.System.Data.DataColumn
        
        Private columnEs_Peso As Global.System.Data.DataColumn
        
        Private columnComisionable As Global.System.Data.DataColumn
        
        Private columnArticulo_Dos_Por_Uno As Global.System.Data.DataColumn
        
        Private columnNo_Imprimir_Ticket_Si_Valor_Cero As Global.System.Data.DataColumn
        
        Private columnNo_Avisar_Si_Precio_O_Unid_Cero As Global.System.Data.DataColumn
        
        Private columnAvisar_Modif_Precio_Peso As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        Private columnComision1 As Global.System.Data.DataColumn
        
        Private columnComision2 As Global.System.Data.DataColumn
        
        Private columnComision3 As Global.System.Data.DataColumn
        
        Private columnComision4 As Global.System.Data.DataColumn
        
        Private columnComision5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnCod_Perfil_Comentario As Global.System.Data.DataColumn
        
        Private columnActivar_Coment_Auto As Global.System.Data.DataColumn
        
        Private columnCombinable As Global.System.Data.DataColumn
        
        Private columnDescripcion_Combinado As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_3 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_4 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_5 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_3 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_4 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_5 As Global.System.Data.DataColumn
        
        Private columnActivar_Siempre_Combinado As Global.System.Data.DataColumn
        
        Private columnObligatoriedad_Combinado As Global.System.Data.DataColumn
        
        Private columnTipo_Asociacion_Combinado As Global.System.Data.DataColumn
        
        Private columnDepto_Asoc_Combinado As Global.System.Data.DataColumn
        
        Private columnMaxipantalla_Asoc_Combinado As Global.System.Data.DataColumn
        
        Private columnArticulo_Con_Puntos As Global.System.Data.DataColumn
        
        Private columnPuntos_Extras As Global.System.Data.DataColumn
        
        Private columnPuntos_Por_Cada_X_Importe As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalar_Y_Puntos As Global.System.Data.DataColumn
        
        Private columnArticulo_Regalo As Global.System.Data.DataColumn
        
        Private columnPuntos_Necesarios_Art_Regalo As Global.System.Data.DataColumn
        
        Private columnPrecio_Modificable As Global.System.Data.DataColumn
        
        Private columnSDO_Por_Cada_Unidad As Global.System.Data.DataColumn
        
        Private columnSDO_Aplicar_x_Unidades As Global.System.Data.DataColumn
        
        Private columnSDO_Tipo_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Plu_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Depar_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Tipo_Precio_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Desc_Texto_Oferta As Global.System.Data.DataColumn
        
        Private columnActivar_Coste_Manual_En_Ventas As Global.System.Data.DataColumn
        
        Private columnCoste_Manual As Global.System.Data.DataColumn
        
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
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnArticuloModificado As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnArticulo_ConRebajas As Global.System.Data.DataColumn
        
        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn
        
        Private columnArticulo_Visible_EnTpv As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_4 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_4 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_4 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_4 As Global.System.Data.DataColumn
        
        Private columnCodigoAsocSugerencias As Global.System.Data.DataColumn
        
        Private columnPrefijo_Texto_Oferta As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        Private columnDto2 As Global.System.Data.DataColumn
        
        Private columnDto3 As Global.System.Data.DataColumn
        
        Private columnDto4 As Global.System.Data.DataColumn
        
        Private columnDto5 As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Proporciones As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Combinados As Global.System.Data.DataColumn
        
        Private columnOferta2_Dep_Regalo As Global.System.Data.DataColumn
        
        Private columnNO_VenderComoInvitacion As Global.System.Data.DataColumn
        
        Private columnOferta2_TipoPrecio_Primeras As Global.System.Data.DataColumn
        
        Private columnProducto_Servicio As Global.System.Data.DataColumn
        
        Private columnRegimenIvaForzado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos_Perfil"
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
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_PerfilRowChanging As Articulos_PerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_PerfilRowChanged As Articulos_PerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_PerfilRowDeleting As Articulos_PerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_PerfilRowDeleted As Articulos_PerfilRowChangeEventHandler
        
    End Class
    
End Class
