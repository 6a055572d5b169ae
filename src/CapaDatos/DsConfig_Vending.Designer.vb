Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsConfig_Vending"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsConfig_Vending
    Inherits Global.System.Data.DataSet
    
    Private tableConfig_Vending As Config_VendingDataTable
    
    Private tableConfig_Vending_Lineas As Config_Vending_LineasDataTable
    
    Private tableConfig_Vending_FondoPantalla As Config_Vending_FondoPantallaDataTable
    
    Private tableModosTrabajo As ModosTrabajoDataTable
    
    Private relationFK_Config_Vending_Lineas_Config_Vending As Global.System.Data.DataRelation
    
    Private relationFK_Config_Vending_FondoPantalla_Config_Vending As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Config_Vending")) Is Nothing) Then
                MyBase.Tables.Add(New Config_VendingDataTable(ds.Tables("Config_Vending")))
            End If
            If (Not (ds.Tables("Config_Vending_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Config_Vending_LineasDataTable(ds.Tables("Config_Vending_Lineas")))
            End If
            If (Not (ds.Tables("Config_Vending_FondoPantalla")) Is Nothing) Then
                MyBase.Tables.Add(New Config_Vending_FondoPantallaDataTable(ds.Tables("Config_Vending_FondoPantalla")))
            End If
            If (Not (ds.Tables("ModosTrabajo")) Is Nothing) Then
                MyBase.Tables.Add(New ModosTrabajoDataTable(ds.Tables("ModosTrabajo")))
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
    Public ReadOnly Property Config_Vending() As Config_VendingDataTable
        Get
            Return Me.tableConfig_Vending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Vending_Lineas() As Config_Vending_LineasDataTable
        Get
            Return Me.tableConfig_Vending_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Vending_FondoPantalla() As Config_Vending_FondoPantallaDataTable
        Get
            Return Me.tableConfig_Vending_FondoPantalla
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModosTrabajo() As ModosTrabajoDataTable
        Get
            Return Me.tableModosTrabajo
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
        Dim cln As DsConfig_Vending = CType(MyBase.Clone,DsConfig_Vending)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Config_Vending")) Is Nothing) Then
                MyBase.Tables.Add(New Config_VendingDataTable(ds.Tables("Config_Vending")))
            End If
            If (Not (ds.Tables("Config_Vending_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Config_Vending_LineasDataTable(ds.Tables("Config_Vending_Lineas")))
            End If
            If (Not (ds.Tables("Config_Vending_FondoPantalla")) Is Nothing) Then
                MyBase.Tables.Add(New Config_Vending_FondoPantallaDataTable(ds.Tables("Config_Vending_FondoPantalla")))
            End If
            If (Not (ds.Tables("ModosTrabajo")) Is Nothing) Then
                MyBase.Tables.Add(New ModosTrabajoDataTable(ds.Tables("ModosTrabajo")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableConfig_Vending = CType(MyBase.Tables("Config_Vending"),Config_VendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Vending) Is Nothing) Then
                Me.tableConfig_Vending.InitVars
            End If
        End If
        Me.tableConfig_Vending_Lineas = CType(MyBase.Tables("Config_Vending_Lineas"),Config_Vending_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Vending_Lineas) Is Nothing) Then
                Me.tableConfig_Vending_Lineas.InitVars
            End If
        End If
        Me.tableConfig_Vending_FondoPantalla = CType(MyBase.Tables("Config_Vending_FondoPantalla"),Config_Vending_FondoPantallaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Vending_FondoPantalla) Is Nothing) Then
                Me.tableConfig_Vending_FondoPantalla.InitVars
            End If
        End If
        Me.tableModosTrabajo = CType(MyBase.Tables("ModosTrabajo"),ModosTrabajoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModosTrabajo) Is Nothing) Then
                Me.tableModosTrabajo.InitVars
            End If
        End If
        Me.relationFK_Config_Vending_Lineas_Config_Vending = Me.Relations("FK_Config_Vending_Lineas_Config_Vending")
        Me.relationFK_Config_Vending_FondoPantalla_Config_Vending = Me.Relations("FK_Config_Vending_FondoPantalla_Config_Vending")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsConfig_Vending"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_Vending.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Vending = New Config_VendingDataTable
        MyBase.Tables.Add(Me.tableConfig_Vending)
        Me.tableConfig_Vending_Lineas = New Config_Vending_LineasDataTable
        MyBase.Tables.Add(Me.tableConfig_Vending_Lineas)
        Me.tableConfig_Vending_FondoPantalla = New Config_Vending_FondoPantallaDataTable
        MyBase.Tables.Add(Me.tableConfig_Vending_FondoPantalla)
        Me.tableModosTrabajo = New ModosTrabajoDataTable
        MyBase.Tables.Add(Me.tableModosTrabajo)
        Me.relationFK_Config_Vending_Lineas_Config_Vending = New Global.System.Data.DataRelation("FK_Config_Vending_Lineas_Config_Vending", New Global.System.Data.DataColumn() {Me.tableConfig_Vending.TerminalColumn}, New Global.System.Data.DataColumn() {Me.tableConfig_Vending_Lineas.TerminalColumn}, false)
        Me.Relations.Add(Me.relationFK_Config_Vending_Lineas_Config_Vending)
        Me.relationFK_Config_Vending_FondoPantalla_Config_Vending = New Global.System.Data.DataRelation("FK_Config_Vending_FondoPantalla_Config_Vending", New Global.System.Data.DataColumn() {Me.tableConfig_Vending.TerminalColumn}, New Global.System.Data.DataColumn() {Me.tableConfig_Vending_FondoPantalla.TerminalColumn}, false)
        Me.Relations.Add(Me.relationFK_Config_Vending_FondoPantalla_Config_Vending)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeConfig_Vending() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeConfig_Vending_Lineas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeConfig_Vending_FondoPantalla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeModosTrabajo() As Boolean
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
        Dim ds As DsConfig_Vending = New DsConfig_Vending
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Config_VendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_VendingRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnNum_Perfil As Global.System.Data.DataColumn
        
        Private columnTipo_Precio As Global.System.Data.DataColumn
        
        Private columnPassWord As Global.System.Data.DataColumn
        
        Private columnNombre_Establecimiento As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Boton_1 As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Boton_1 As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Precio_1 As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Precio_1 As Global.System.Data.DataColumn
        
        Private columnColor_Circulo_1 As Global.System.Data.DataColumn
        
        Private columnColor_Circulo_Seleccionada_1 As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Boton_2 As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Boton_2 As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Precio_2 As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Precio_2 As Global.System.Data.DataColumn
        
        Private columnColor_Circulo_2 As Global.System.Data.DataColumn
        
        Private columnColor_Circulo_Seleccionada_2 As Global.System.Data.DataColumn
        
        Private columnEmpleado As Global.System.Data.DataColumn
        
        Private columnFormaPago_Tarjeta As Global.System.Data.DataColumn
        
        Private columnMostrarDesc_SelecIdioma As Global.System.Data.DataColumn
        
        Private columnRuta_Bandera_Idioma As Global.System.Data.DataColumn
        
        Private columnDescripcion_Idioma As Global.System.Data.DataColumn
        
        Private columnCerrarDoc_ConTarjeta As Global.System.Data.DataColumn
        
        Private columnCerrarDoc_AlContado As Global.System.Data.DataColumn
        
        Private columnCerrarDoc_PagoEnBarra As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Boton_3 As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Boton_3 As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Precio_3 As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Precio_3 As Global.System.Data.DataColumn
        
        Private columnColor_Circulo_3 As Global.System.Data.DataColumn
        
        Private columnColor_Circulo_Seleccionada_3 As Global.System.Data.DataColumn
        
        Private columnTiempoParaCancelarComanda As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_PantallaPrincipal As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Articulos_SubTitulos As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_PantallaPacks As Global.System.Data.DataColumn
        
        Private columnColor_Letra_Articulos_SubTitulos_Packs As Global.System.Data.DataColumn
        
        Private columnMostrar_Puntero As Global.System.Data.DataColumn
        
        Private columnTipo_Vending As Global.System.Data.DataColumn
        
        Private columnDepartamento_Unico As Global.System.Data.DataColumn
        
        Private columnCod_Departamento_Unico As Global.System.Data.DataColumn
        
        Private columnTiempoTransicion As Global.System.Data.DataColumn
        
        Private columnDescripcion_Modo1 As Global.System.Data.DataColumn
        
        Private columnComentario_Comanda_Modo1 As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Modo1 As Global.System.Data.DataColumn
        
        Private columnActivar_Modo2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Modo2 As Global.System.Data.DataColumn
        
        Private columnComentario_Comanda_Modo2 As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Modo2 As Global.System.Data.DataColumn
        
        Private columnNum_Perfil_Modo2 As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Modo2 As Global.System.Data.DataColumn
        
        Private columnEmpleado_Modo2 As Global.System.Data.DataColumn
        
        Private columnActivar_Modo3 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Modo3 As Global.System.Data.DataColumn
        
        Private columnComentario_Comanda_Modo3 As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Modo3 As Global.System.Data.DataColumn
        
        Private columnNum_Perfil_Modo3 As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Modo3 As Global.System.Data.DataColumn
        
        Private columnEmpleado_Modo3 As Global.System.Data.DataColumn
        
        Private columnColor_Nombre_Establecimiento As Global.System.Data.DataColumn
        
        Private columnColor_Botones_PantallaPrincipal As Global.System.Data.DataColumn
        
        Private columnColor_Botones_PantallaPrincipal_Pulsado As Global.System.Data.DataColumn
        
        Private columnColor_Botones_PantallaPrincipal_Borde As Global.System.Data.DataColumn
        
        Private columnArticulos_Con_Borde As Global.System.Data.DataColumn
        
        Private columnDepartamentos_Con_Borde As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_Boton_Siguiente_Dep As Global.System.Data.DataColumn
        
        Private columnColor_Borde_Boton_Siguiente_Dep As Global.System.Data.DataColumn
        
        Private columnColor_Botones_PantallaPacks As Global.System.Data.DataColumn
        
        Private columnColor_Botones_PantallaPacks_Pulsado As Global.System.Data.DataColumn
        
        Private columnColor_Botones_PantallaPacks_Borde As Global.System.Data.DataColumn
        
        Private columnColor_TotalComanda_Fondo As Global.System.Data.DataColumn
        
        Private columnColor_TotalComanda_Texto As Global.System.Data.DataColumn
        
        Private columnColor_TotalComanda_Borde As Global.System.Data.DataColumn
        
        Private columnColor_TotalPack_Fondo As Global.System.Data.DataColumn
        
        Private columnColor_TotalPack_Texto As Global.System.Data.DataColumn
        
        Private columnColor_TotalPack_Borde As Global.System.Data.DataColumn
        
        Private columnComanda_Con_Borde As Global.System.Data.DataColumn
        
        Private columnColor_Borde_Comanda As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Siguiente_Plus As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Anterior_Plus As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Pago_Efectivo As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Pago_Tarjeta As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Pago_Barra As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Pago_Efectivo As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Pago_Tarjeta As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Pago_Barra As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Siguiente_Dep As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Anterior_Dep As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Scroll_Comanda_Up As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Scroll_Comanda_Down As Global.System.Data.DataColumn
        
        Private columnColor_Boton_Scroll_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_Boton_Scroll_Comanda_Pulsado As Global.System.Data.DataColumn
        
        Private columnColor_Boton_Scroll_Comanda_Borde As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Scroll_Packs_Up As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Scroll_Packs_Down As Global.System.Data.DataColumn
        
        Private columnColor_Boton_Scroll_Packs_Pulsado As Global.System.Data.DataColumn
        
        Private columnColor_Boton_Scroll_Packs As Global.System.Data.DataColumn
        
        Private columnColor_Boton_Scroll_Packs_Borde As Global.System.Data.DataColumn
        
        Private columnColor_FondoRow_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_FondoRowAlternate_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_FondoRowSelected_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_LetraRowSelected_Comanda As Global.System.Data.DataColumn
        
        Private columnColor_Fondo_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_Letra_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_FondoRow_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_FondoRowAlternate_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_FondoRowSelected_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_LetraRowSelected_GridPacks As Global.System.Data.DataColumn
        
        Private columnGridPacks_Con_Borde As Global.System.Data.DataColumn
        
        Private columnColor_Borde_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_FondoGroupRow_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_LetraGroupRow_GridPacks As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Modo1 As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Modo2 As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Modo3 As Global.System.Data.DataColumn
        
        Private columnEntradaDeCodigoNumerica_Modo1 As Global.System.Data.DataColumn
        
        Private columnEntradaDeCodigoNumerica_Modo2 As Global.System.Data.DataColumn
        
        Private columnEntradaDeCodigoNumerica_Modo3 As Global.System.Data.DataColumn
        
        Private columnActivar_RecargaTarjetas As Global.System.Data.DataColumn
        
        Private columnDescripcion_RecargaTarjetas As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_RecargaTarjetas As Global.System.Data.DataColumn
        
        Private columnColor_Texto_RecargaTarjetas As Global.System.Data.DataColumn
        
        Private columnAlContado_DisponibleParaRecargaTarjeta As Global.System.Data.DataColumn
        
        Private columnConTarjeta_DisponibleParaRecargaTarjeta As Global.System.Data.DataColumn
        
        Private columnCerrarDoc_TarjetaPrepago As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico_Pago_TarjetaPrepago As Global.System.Data.DataColumn
        
        Private columnColor_Texto_Pago_TarjetaPrepago As Global.System.Data.DataColumn
        
        Private columnFormaPago_TarjetaPrepago As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Vending"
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
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_VendingRowChanging As Config_VendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_VendingRowChanged As Config_VendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_VendingRowDeleting As Config_VendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_VendingRowDeleted As Config_VendingRowChangeEventHandler
        
    End Class
    
End Class
