Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsParamGenerales"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsParamGenerales
    Inherits Global.System.Data.DataSet
    
    Private tableParamGenerales As ParamGeneralesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ParamGenerales")) Is Nothing) Then
                MyBase.Tables.Add(New ParamGeneralesDataTable(ds.Tables("ParamGenerales")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParamGenerales() As ParamGeneralesDataTable
        Get
            Return Me.tableParamGenerales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsParamGenerales = CType(MyBase.Clone,DsParamGenerales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ParamGenerales")) Is Nothing) Then
                MyBase.Tables.Add(New ParamGeneralesDataTable(ds.Tables("ParamGenerales")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableParamGenerales = CType(MyBase.Tables("ParamGenerales"),ParamGeneralesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParamGenerales) Is Nothing) Then
                Me.tableParamGenerales.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsParamGenerales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsParamGenerales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableParamGenerales = New ParamGeneralesDataTable()
        MyBase.Tables.Add(Me.tableParamGenerales)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeParamGenerales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsParamGenerales = New DsParamGenerales()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ParamGeneralesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParamGeneralesRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Desglose_Almacen As Global.System.Data.DataColumn
        
        Private columnAbc_Plus As Global.System.Data.DataColumn
        
        Private columnPlus_Dtos As Global.System.Data.DataColumn
        
        Private columnPlus_Empleados As Global.System.Data.DataColumn
        
        Private columnDepartamento_Ventas As Global.System.Data.DataColumn
        
        Private columnDepartamentos_Personal As Global.System.Data.DataColumn
        
        Private columnDepartamentos_General As Global.System.Data.DataColumn
        
        Private columnDepartamentos_Desglosado As Global.System.Data.DataColumn
        
        Private columnPlus_Venta As Global.System.Data.DataColumn
        
        Private columnPlus_Personal As Global.System.Data.DataColumn
        
        Private columnPlus_General As Global.System.Data.DataColumn
        
        Private columnPlus_Depar_Venta As Global.System.Data.DataColumn
        
        Private columnPlus_Depar_Personal As Global.System.Data.DataColumn
        
        Private columnPlus_Depar_General As Global.System.Data.DataColumn
        
        Private columnPlus_Desglosado As Global.System.Data.DataColumn
        
        Private columnNombre_Impuesto_Largo As Global.System.Data.DataColumn
        
        Private columnNombre_Impuesto_Corto As Global.System.Data.DataColumn
        
        Private columnApuntes_Caja As Global.System.Data.DataColumn
        
        Private columnTickets_Barra As Global.System.Data.DataColumn
        
        Private columnTickets_Mesas As Global.System.Data.DataColumn
        
        Private columnFacturas_Albaranes As Global.System.Data.DataColumn
        
        Private columnResumen_Total As Global.System.Data.DataColumn
        
        Private columnInfDepar_Ventas As Global.System.Data.DataColumn
        
        Private columnInfDepar_Personal As Global.System.Data.DataColumn
        
        Private columnInfDepar_General As Global.System.Data.DataColumn
        
        Private columnInfPlus_Venta As Global.System.Data.DataColumn
        
        Private columnInfPlus_Personal As Global.System.Data.DataColumn
        
        Private columnInfPlus_General As Global.System.Data.DataColumn
        
        Private columnInfPlus_Depar_Ventas As Global.System.Data.DataColumn
        
        Private columnInfPlus_Depar_Personal As Global.System.Data.DataColumn
        
        Private columnInfPlus_Depar_General As Global.System.Data.DataColumn
        
        Private columnHoras As Global.System.Data.DataColumn
        
        Private columnDetalle_Horas As Global.System.Data.DataColumn
        
        Private columnArticulos_Horas As Global.System.Data.DataColumn
        
        Private columnSeguimiento_Articulo As Global.System.Data.DataColumn
        
        Private columnAnulaciones As Global.System.Data.DataColumn
        
        Private columnEmpleados As Global.System.Data.DataColumn
        
        Private columnResumen_Diario As Global.System.Data.DataColumn
        
        Private columnTotal_Ventas As Global.System.Data.DataColumn
        
        Private columnArqueo_Caja As Global.System.Data.DataColumn
        
        Private columnAbonos As Global.System.Data.DataColumn
        
        Private columnComisiones As Global.System.Data.DataColumn
        
        Private columnComisiones_Plus As Global.System.Data.DataColumn
        
        Private columnTraspaso_Hotel As Global.System.Data.DataColumn
        
        Private columnMesas As Global.System.Data.DataColumn
        
        Private columnFacturas_Pendientes As Global.System.Data.DataColumn
        
        Private columnInvitaciones As Global.System.Data.DataColumn
        
        Private columnPersonal As Global.System.Data.DataColumn
        
        Private columnPropinas As Global.System.Data.DataColumn
        
        Private columnInvitaciones_Mesas As Global.System.Data.DataColumn
        
        Private columnMenus As Global.System.Data.DataColumn
        
        Private columnFastFood As Global.System.Data.DataColumn
        
        Private columnTickedts_Agrupados As Global.System.Data.DataColumn
        
        Private columnDescuentos As Global.System.Data.DataColumn
        
        Private columnResumen_Iva As Global.System.Data.DataColumn
        
        Private columnInfPlus_Empleados As Global.System.Data.DataColumn
        
        Private columnPlus_Descuentos As Global.System.Data.DataColumn
        
        Private columnTickets_Empleados As Global.System.Data.DataColumn
        
        Private columnInfAbc_Plus As Global.System.Data.DataColumn
        
        Private columnCombinados As Global.System.Data.DataColumn
        
        Private columnAgrupacion_Plus As Global.System.Data.DataColumn
        
        Private columnPacks As Global.System.Data.DataColumn
        
        Private columnInfDepar_Desglosado As Global.System.Data.DataColumn
        
        Private columnInfPlus_Desglosados As Global.System.Data.DataColumn
        
        Private columnDias_Semana As Global.System.Data.DataColumn
        
        Private columnAnulaciones_Mesas As Global.System.Data.DataColumn
        
        Private columnCaja_Por_Conceptos As Global.System.Data.DataColumn
        
        Private columnAlbaranes As Global.System.Data.DataColumn
        
        Private columnCaja_Fra_Detallado As Global.System.Data.DataColumn
        
        Private columnTiempo_Apertura_Mesas_Anterior As Global.System.Data.DataColumn
        
        Private columnTiempo_Cierre_Mesas As Global.System.Data.DataColumn
        
        Private columnImpresora_Informes As Global.System.Data.DataColumn
        
        Private columnImpresora_Cajon As Global.System.Data.DataColumn
        
        Private columnInformes_Codigo_Desc As Global.System.Data.DataColumn
        
        Private columnHora_Informes As Global.System.Data.DataColumn
        
        Private columnImpresora_CintaControl As Global.System.Data.DataColumn
        
        Private columnUsar_ParamGeneral_ParamTerminal As Global.System.Data.DataColumn
        
        Private columnNumero_Cocina As Global.System.Data.DataColumn
        
        Private columnDigitos_Numero_Cocina As Global.System.Data.DataColumn
        
        Private columnAgrupacion1 As Global.System.Data.DataColumn
        
        Private columnAgrupacion2 As Global.System.Data.DataColumn
        
        Private columnAgrupacion3 As Global.System.Data.DataColumn
        
        Private columnOmitir_Unid_Act_Almacen As Global.System.Data.DataColumn
        
        Private columnTipo_Control_Stock As Global.System.Data.DataColumn
        
        Private columnAct_Stock_Recibir_Comunicaciones As Global.System.Data.DataColumn
        
        Private columnActivar_Fidelizacion As Global.System.Data.DataColumn
        
        Private columnFacturas_Rectificativas As Global.System.Data.DataColumn
        
        Private columnNum_Comanda_SDO As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_SDO As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Oferta As Global.System.Data.DataColumn
        
        Private columnDto_Oferta As Global.System.Data.DataColumn
        
        Private columnAplicar_OfertaSDO_En_Tickets As Global.System.Data.DataColumn
        
        Private columnUsar_DirecTel_En_Comandas_SDO As Global.System.Data.DataColumn
        
        Private columnAl_Cerrar_Dia_Con_Turno As Global.System.Data.DataColumn
        
        Private columnAl_Cerrar_Dia_Sin_Turno As Global.System.Data.DataColumn
        
        Private columnPrecio_Mitades_Fastfood As Global.System.Data.DataColumn
        
        Private columnInicio_Cta_Clientes As Global.System.Data.DataColumn
        
        Private columnDigitos_Cta_Clientes As Global.System.Data.DataColumn
        
        Private columnInicio_Cta_Proveedores As Global.System.Data.DataColumn
        
        Private columnDigitos_Cta_Proveedores As Global.System.Data.DataColumn
        
        Private columnAbonos_Documentos As Global.System.Data.DataColumn
        
        Private columnActivar_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnPunto_Verde_En_Compras As Global.System.Data.DataColumn
        
        Private columnPunto_Verde_En_Ventas As Global.System.Data.DataColumn
        
        Private columnPrecioCosteBeneficio_PorArticulo_PorAlmacen As Global.System.Data.DataColumn
        
        Private columnPrecioCosteAlbaCompra_PorArticulo_PorAlmacen As Global.System.Data.DataColumn
        
        Private columnNum_Decimales_Precio_Venta As Global.System.Data.DataColumn
        
        Private columnNum_Decimales_Unidades_Venta As Global.System.Data.DataColumn
        
        Private columnControl_Numeracion_Vales As Global.System.Data.DataColumn
        
        Private columnSerieFacturacion_Por_Defecto As Global.System.Data.DataColumn
        
        Private columnSerieCompras_Por_Defecto As Global.System.Data.DataColumn
        
        Private columnPlu_Entregas_Cta_Encargos As Global.System.Data.DataColumn
        
        Private columnActivar_NumerosDeSerie As Global.System.Data.DataColumn
        
        Private columnNumero_Consumiciones As Global.System.Data.DataColumn
        
        Private columnTipo_Impresion_Informes As Global.System.Data.DataColumn
        
        Private columnCierreCentralizado_ImpresionDINA4 As Global.System.Data.DataColumn
        
        Private columnCierreCentralizado_ImpresoraInformes As Global.System.Data.DataColumn
        
        Private columnCierreCentralizado_HoraInformes As Global.System.Data.DataColumn
        
        Private columnCierreCentralizado_ListarInformesPor As Global.System.Data.DataColumn
        
        Private columnEntradas_RelacionesPublicas As Global.System.Data.DataColumn
        
        Private columnConsumiciones As Global.System.Data.DataColumn
        
        Private columnSuplementos As Global.System.Data.DataColumn
        
        Private columnAperturas_Cajon As Global.System.Data.DataColumn
        
        Private columnProporciones As Global.System.Data.DataColumn
        
        Private columnMargenes As Global.System.Data.DataColumn
        
        Private columnDoc_Empleado_Resumido As Global.System.Data.DataColumn
        
        Private columnOpc_Consumiciones As Global.System.Data.DataColumn
        
        Private columnVisualizar_Coste_EnVenta As Global.System.Data.DataColumn
        
        Private columnVisualizar_Beneficio_EnVenta As Global.System.Data.DataColumn
        
        Private columnVisualizar_Unidades_EnComprobacionStock As Global.System.Data.DataColumn
        
        Private columnAvisar_Salida_Handy As Global.System.Data.DataColumn
        
        Private columnControl_Acceso_Clientes As Global.System.Data.DataColumn
        
        Private columnPlus_Productos_Servicios As Global.System.Data.DataColumn
        
        Private columnExportar_ComprobacionStock As Global.System.Data.DataColumn
        
        Private columnDetalle_PlusTyC As Global.System.Data.DataColumn
        
        Private columnPlus_Por_Salones As Global.System.Data.DataColumn
        
        Private columnNum_Plus_por_Salon As Global.System.Data.DataColumn
        
        Private columnNum_AperturasCajon_Detallado As Global.System.Data.DataColumn
        
        Private columnNum_DiasSemana As Global.System.Data.DataColumn
        
        Private columnTotalVentas As Global.System.Data.DataColumn
        
        Private columnIvaAbonos As Global.System.Data.DataColumn
        
        Private columnActivar_Idioma_Venta_Carta As Global.System.Data.DataColumn
        
        Private columnIdioma1_Activo As Global.System.Data.DataColumn
        
        Private columnDescripcion_Idioma1 As Global.System.Data.DataColumn
        
        Private columnRuta_Bandera_Idioma1 As Global.System.Data.DataColumn
        
        Private columnIdioma2_Activo As Global.System.Data.DataColumn
        
        Private columnDescripcion_Idioma2 As Global.System.Data.DataColumn
        
        Private columnRuta_Bandera_Idioma2 As Global.System.Data.DataColumn
        
        Private columnIdioma3_Activo As Global.System.Data.DataColumn
        
        Private columnDescripcion_Idioma3 As Global.System.Data.DataColumn
        
        Private columnRuta_Bandera_Idioma3 As Global.System.Data.DataColumn
        
        Private columnIdioma4_Activo As Global.System.Data.DataColumn
        
        Private columnDescripcion_Idioma4 As Global.System.Data.DataColumn
        
        Private columnRuta_Bandera_Idioma4 As Global.System.Data.DataColumn
        
        Private columnCajaTerminales As Global.System.Data.DataColumn
        
        Private columnInvitacionesMotivos As Global.System.Data.DataColumn
        
        Private columnActivar_Idiomas_EnDocumentos As Global.System.Data.DataColumn
        
        Private columnAvisarEnTpv_StockNegativo As Global.System.Data.DataColumn
        
        Private columnInvitacionesMotivosAgrupado As Global.System.Data.DataColumn
        
        Private columnProductos_Servicios_Empleados As Global.System.Data.DataColumn
        
        Private columnNoSumarImporteEnCaja_ValesRecibidos As Global.System.Data.DataColumn
        
        Private columnDepartamentos_Empleados As Global.System.Data.DataColumn
        
        Private columnInfDepartamentos_Empleados As Global.System.Data.DataColumn
        
        Private columnDiferenciaPrecios As Global.System.Data.DataColumn
        
        Private columnOpcion_Buscador As Global.System.Data.DataColumn
        
        Private columnComisiones_Repartidores As Global.System.Data.DataColumn
        
        Private columnComisiones_Plus_Repartidores As Global.System.Data.DataColumn
        
        Private columnActivar_Demo_Vending As Global.System.Data.DataColumn
        
        Private columnMultiCajon As Global.System.Data.DataColumn
        
        Private columnNoVerderBonos_SinClienteAsignado As Global.System.Data.DataColumn
        
        Private columnEntradaCiegaAlbaC As Global.System.Data.DataColumn
        
        Private columnPedirFechaEncargosPan As Global.System.Data.DataColumn
        
        Private columnUnificarClientesSDO As Global.System.Data.DataColumn
        
        Private columnActivar_Demo_Jalsavelnda As Global.System.Data.DataColumn
        
        Private columnDiseno_Reservas_Hosteleria As Global.System.Data.DataColumn
        
        Private columnEnPlus_HeredarColorDepar As Global.System.Data.DataColumn
        
        Private columnTraspasos As Global.System.Data.DataColumn
        
        Private columnTraspasos_Mesas As Global.System.Data.DataColumn
        
        Private columnDescripcion_ACuenta As Global.System.Data.DataColumn
        
        Private columnLineasDetalle_CajonAutom As Global.System.Data.DataColumn
        
        Private columnColor_Tecla_Base As Global.System.Data.DataColumn
        
        Private columnColor_Tecla_Texto As Global.System.Data.DataColumn
        
        Private columnNoAbrirCaja_SiFechaSiatemaDiferente As Global.System.Data.DataColumn
        
        Private columnEmpleadosCierres As Global.System.Data.DataColumn
        
        Private columnPreguntarEnviarEmail_AlCrearCliente_Pel As Global.System.Data.DataColumn
        
        Private columnDocumentosConComprobante As Global.System.Data.DataColumn
        
        Private columnEnSeparacionDeMesas_Tpv As Global.System.Data.DataColumn
        
        Private columnEnDivisionDeMesas_Tpv As Global.System.Data.DataColumn
        
        Private columnActivarReservas As Global.System.Data.DataColumn
        
        Private columnOpciones_NumeracionInformes As Global.System.Data.DataColumn
        
        Private columnNumeroReferenciaAnulaciones As Global.System.Data.DataColumn
        
        Private columnSincronizacion_NombreMaquinaAgente As Global.System.Data.DataColumn
        
        Private columnSincronizacion_IPAgenteRemoto As Global.System.Data.DataColumn
        
        Private columnSincronizacion_PuertoAgenteRemoto As Global.System.Data.DataColumn
        
        Private columnSincronizacion_IDBaseDatos As Global.System.Data.DataColumn
        
        Private columnSincronizacion_Activar As Global.System.Data.DataColumn
        
        Private columnSincronizacion_TokenAcceso As Global.System.Data.DataColumn
        
        Private columnSincronizacion_IntervaloEnvio As Global.System.Data.DataColumn
        
        Private columnSincronizacion_IntervaloRecepcion As Global.System.Data.DataColumn
        
        Private columnSincronizacion_DescripcionBD As Global.System.Data.DataColumn
        
        Private columnNumComandaWeblink As Global.System.Data.DataColumn
        
        Private columnControlFiscalActivo As Global.System.Data.DataColumn
        
        Private columnNuevaNumeracionInformes As Global.System.Data.DataColumn
        
        Private columnABC_PlusDepartamentos As Global.System.Data.DataColumn
        
        Private columnNuevaConfigInformes As Global.System.Data.DataColumn
        
        Private columnActivar_Demo_SyleNex As Global.System.Data.DataColumn
        
        Private columnImporteMaximoFacturarComanda As Global.System.Data.DataColumn
        
        Private columnNoHacerFacturasGestion_SiFechaSistemaDiferente As Global.System.Data.DataColumn
        
        Private columnTipoActualizacionAutomaticaDatosRed As Global.System.Data.DataColumn
        
        Private columnTipoActualizacionDocumentosComu As Global.System.Data.DataColumn
        
        Private columnControlFiscalTipo As Global.System.Data.DataColumn
        
        Private columnNIF_EmisorPorDefecto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ParamGenerales"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tipo_Precio_Desglose_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Desglose_Almacen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Abc_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbc_Plus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Plus_DtosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Dtos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Plus_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Empleados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Departamento_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Ventas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Departamentos_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Personal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Departamentos_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_General
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Departamentos_DesglosadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Desglosado
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParamGeneralesRowChanging As ParamGeneralesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParamGeneralesRowChanged As ParamGeneralesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParamGeneralesRowDeleting As ParamGeneralesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParamGeneralesRowDeleted As ParamGeneralesRowChangeEventHandler
        
    End Class
    
End Class
