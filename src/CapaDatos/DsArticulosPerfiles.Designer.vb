Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsArticulosPerfiles"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsArticulosPerfiles
    Inherits Global.System.Data.DataSet
    
    Private tableArticulos_Perfil As Articulos_PerfilDataTable
    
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
            If (Not (ds.Tables("Articulos_Perfil")) Is Nothing) Then
                MyBase.Tables.Add(New Articulos_PerfilDataTable(ds.Tables("Articulos_Perfil")))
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
    Public ReadOnly Property Articulos_Perfil() As Articulos_PerfilDataTable
        Get
            Return Me.tableArticulos_Perfil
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
        Dim cln As DsArticulosPerfiles = CType(MyBase.Clone,DsArticulosPerfiles)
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
            If (Not (ds.Tables("Articulos_Perfil")) Is Nothing) Then
                MyBase.Tables.Add(New Articulos_PerfilDataTable(ds.Tables("Articulos_Perfil")))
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
        Me.tableArticulos_Perfil = CType(MyBase.Tables("Articulos_Perfil"),Articulos_PerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Perfil) Is Nothing) Then
                Me.tableArticulos_Perfil.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsArticulosPerfiles"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArticulosPerfiles.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulos_Perfil = New Articulos_PerfilDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Perfil)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_Perfil() As Boolean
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
        Dim ds As DsArticulosPerfiles = New DsArticulosPerfiles()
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
        
        Private columnCodigoAsocSugerencias As Global.System.Data.DataColumn
        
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
        
        Private columnPrefijo_Texto_Oferta As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        Private columnDto2 As Global.System.Data.DataColumn
        
        Private columnDto3 As Global.System.Data.DataColumn
        
        Private columnDto4 As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Proporciones As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Combinados As Global.System.Data.DataColumn
        
        Private columnDto5 As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Posicion_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion_Pantalla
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
        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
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
        Public ReadOnly Property Descripcion_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Display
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
