'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsConfigGalvonia"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsConfigGalvonia
    Inherits Global.System.Data.DataSet
    
    Private tableConfig_Galvonia As Config_GalvoniaDataTable
    
    Private tablePlantilla_Galvonia As Plantilla_GalvoniaDataTable
    
    Private tablePlantilla_Galvonia_Lineas As Plantilla_Galvonia_LineasDataTable
    
    Private tablePlantillaGalvoniaArticulosVisuales As PlantillaGalvoniaArticulosVisualesDataTable
    
    Private tablePlantillaGalvoniaDepartamentosVisuales As PlantillaGalvoniaDepartamentosVisualesDataTable
    
    Private relationFK_Plantilla_Galvonia_Lineas_Plantilla_Galvonia As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Config_Galvonia")) Is Nothing) Then
                MyBase.Tables.Add(New Config_GalvoniaDataTable(ds.Tables("Config_Galvonia")))
            End If
            If (Not (ds.Tables("Plantilla_Galvonia")) Is Nothing) Then
                MyBase.Tables.Add(New Plantilla_GalvoniaDataTable(ds.Tables("Plantilla_Galvonia")))
            End If
            If (Not (ds.Tables("Plantilla_Galvonia_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Plantilla_Galvonia_LineasDataTable(ds.Tables("Plantilla_Galvonia_Lineas")))
            End If
            If (Not (ds.Tables("PlantillaGalvoniaArticulosVisuales")) Is Nothing) Then
                MyBase.Tables.Add(New PlantillaGalvoniaArticulosVisualesDataTable(ds.Tables("PlantillaGalvoniaArticulosVisuales")))
            End If
            If (Not (ds.Tables("PlantillaGalvoniaDepartamentosVisuales")) Is Nothing) Then
                MyBase.Tables.Add(New PlantillaGalvoniaDepartamentosVisualesDataTable(ds.Tables("PlantillaGalvoniaDepartamentosVisuales")))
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
    Public ReadOnly Property Config_Galvonia() As Config_GalvoniaDataTable
        Get
            Return Me.tableConfig_Galvonia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantilla_Galvonia() As Plantilla_GalvoniaDataTable
        Get
            Return Me.tablePlantilla_Galvonia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantilla_Galvonia_Lineas() As Plantilla_Galvonia_LineasDataTable
        Get
            Return Me.tablePlantilla_Galvonia_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaGalvoniaArticulosVisuales() As PlantillaGalvoniaArticulosVisualesDataTable
        Get
            Return Me.tablePlantillaGalvoniaArticulosVisuales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaGalvoniaDepartamentosVisuales() As PlantillaGalvoniaDepartamentosVisualesDataTable
        Get
            Return Me.tablePlantillaGalvoniaDepartamentosVisuales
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
        Dim cln As DsConfigGalvonia = CType(MyBase.Clone,DsConfigGalvonia)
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
            If (Not (ds.Tables("Config_Galvonia")) Is Nothing) Then
                MyBase.Tables.Add(New Config_GalvoniaDataTable(ds.Tables("Config_Galvonia")))
            End If
            If (Not (ds.Tables("Plantilla_Galvonia")) Is Nothing) Then
                MyBase.Tables.Add(New Plantilla_GalvoniaDataTable(ds.Tables("Plantilla_Galvonia")))
            End If
            If (Not (ds.Tables("Plantilla_Galvonia_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Plantilla_Galvonia_LineasDataTable(ds.Tables("Plantilla_Galvonia_Lineas")))
            End If
            If (Not (ds.Tables("PlantillaGalvoniaArticulosVisuales")) Is Nothing) Then
                MyBase.Tables.Add(New PlantillaGalvoniaArticulosVisualesDataTable(ds.Tables("PlantillaGalvoniaArticulosVisuales")))
            End If
            If (Not (ds.Tables("PlantillaGalvoniaDepartamentosVisuales")) Is Nothing) Then
                MyBase.Tables.Add(New PlantillaGalvoniaDepartamentosVisualesDataTable(ds.Tables("PlantillaGalvoniaDepartamentosVisuales")))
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
        Me.tableConfig_Galvonia = CType(MyBase.Tables("Config_Galvonia"),Config_GalvoniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Galvonia) Is Nothing) Then
                Me.tableConfig_Galvonia.InitVars
            End If
        End If
        Me.tablePlantilla_Galvonia = CType(MyBase.Tables("Plantilla_Galvonia"),Plantilla_GalvoniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_Galvonia) Is Nothing) Then
                Me.tablePlantilla_Galvonia.InitVars
            End If
        End If
        Me.tablePlantilla_Galvonia_Lineas = CType(MyBase.Tables("Plantilla_Galvonia_Lineas"),Plantilla_Galvonia_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_Galvonia_Lineas) Is Nothing) Then
                Me.tablePlantilla_Galvonia_Lineas.InitVars
            End If
        End If
        Me.tablePlantillaGalvoniaArticulosVisuales = CType(MyBase.Tables("PlantillaGalvoniaArticulosVisuales"),PlantillaGalvoniaArticulosVisualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillaGalvoniaArticulosVisuales) Is Nothing) Then
                Me.tablePlantillaGalvoniaArticulosVisuales.InitVars
            End If
        End If
        Me.tablePlantillaGalvoniaDepartamentosVisuales = CType(MyBase.Tables("PlantillaGalvoniaDepartamentosVisuales"),PlantillaGalvoniaDepartamentosVisualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillaGalvoniaDepartamentosVisuales) Is Nothing) Then
                Me.tablePlantillaGalvoniaDepartamentosVisuales.InitVars
            End If
        End If
        Me.relationFK_Plantilla_Galvonia_Lineas_Plantilla_Galvonia = Me.Relations("FK_Plantilla_Galvonia_Lineas_Plantilla_Galvonia")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsConfigGalvonia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigGalvonia.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Galvonia = New Config_GalvoniaDataTable()
        MyBase.Tables.Add(Me.tableConfig_Galvonia)
        Me.tablePlantilla_Galvonia = New Plantilla_GalvoniaDataTable()
        MyBase.Tables.Add(Me.tablePlantilla_Galvonia)
        Me.tablePlantilla_Galvonia_Lineas = New Plantilla_Galvonia_LineasDataTable()
        MyBase.Tables.Add(Me.tablePlantilla_Galvonia_Lineas)
        Me.tablePlantillaGalvoniaArticulosVisuales = New PlantillaGalvoniaArticulosVisualesDataTable()
        MyBase.Tables.Add(Me.tablePlantillaGalvoniaArticulosVisuales)
        Me.tablePlantillaGalvoniaDepartamentosVisuales = New PlantillaGalvoniaDepartamentosVisualesDataTable()
        MyBase.Tables.Add(Me.tablePlantillaGalvoniaDepartamentosVisuales)
        Me.relationFK_Plantilla_Galvonia_Lineas_Plantilla_Galvonia = New Global.System.Data.DataRelation("FK_Plantilla_Galvonia_Lineas_Plantilla_Galvonia", New Global.System.Data.DataColumn() {Me.tablePlantilla_Galvonia.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePlantilla_Galvonia_Lineas.CodPlantillaColumn}, false)
        Me.Relations.Add(Me.relationFK_Plantilla_Galvonia_Lineas_Plantilla_Galvonia)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeConfig_Galvonia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePlantilla_Galvonia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePlantilla_Galvonia_Lineas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePlantillaGalvoniaArticulosVisuales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePlantillaGalvoniaDepartamentosVisuales() As Boolean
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
        Dim ds As DsConfigGalvonia = New DsConfigGalvonia()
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
    Partial Public Class Config_GalvoniaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_GalvoniaRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnPuerto_Serie As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy1 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy2 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy3 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy4 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy5 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy6 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy7 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy8 As Global.System.Data.DataColumn
        
        Private columnNum_Serie_Handy9 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio1 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio2 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio3 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio4 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio5 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio6 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio7 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio8 As Global.System.Data.DataColumn
        
        Private columnGrupo_Obligatorio9 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio1 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio2 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio3 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio4 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio5 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio6 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio7 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio8 As Global.System.Data.DataColumn
        
        Private columnCamarero_Obligatorio9 As Global.System.Data.DataColumn
        
        Private columnPrinter_Station1 As Global.System.Data.DataColumn
        
        Private columnPrinter_Station2 As Global.System.Data.DataColumn
        
        Private columnPrinter_Station3 As Global.System.Data.DataColumn
        
        Private columnPrinter_Station4 As Global.System.Data.DataColumn
        
        Private columnPrinter_Station5 As Global.System.Data.DataColumn
        
        Private columnActivar_Modo_Demo As Global.System.Data.DataColumn
        
        Private columnG1_Grupo_Activo As Global.System.Data.DataColumn
        
        Private columnG1_Num_Plantilla As Global.System.Data.DataColumn
        
        Private columnG1_Num_Perfil_DepArt As Global.System.Data.DataColumn
        
        Private columnG1_Ticket_Barra As Global.System.Data.DataColumn
        
        Private columnG1_Impresora_TicBarra As Global.System.Data.DataColumn
        
        Private columnG1_Diseno_TicBarra As Global.System.Data.DataColumn
        
        Private columnG1_Impresora_Comprobante_TicBarra As Global.System.Data.DataColumn
        
        Private columnG1_Diseno_Comprobante_TicBarra As Global.System.Data.DataColumn
        
        Private columnG1_Ticket_Mesa As Global.System.Data.DataColumn
        
        Private columnG1_Impresora_TicMesa As Global.System.Data.DataColumn
        
        Private columnG1_Diseno_TicMesa As Global.System.Data.DataColumn
        
        Private columnG1_Impresora_Comprobante_TicMesa As Global.System.Data.DataColumn
        
        Private columnG1_Diseno_Comprobante_TicMesa As Global.System.Data.DataColumn
        
        Private columnG1_Salon1 As Global.System.Data.DataColumn
        
        Private columnG1_Salon2 As Global.System.Data.DataColumn
        
        Private columnG1_Salon3 As Global.System.Data.DataColumn
        
        Private columnG1_Salon4 As Global.System.Data.DataColumn
        
        Private columnG1_Salon5 As Global.System.Data.DataColumn
        
        Private columnG1_Peticion_Comensales As Global.System.Data.DataColumn
        
        Private columnG1_Aplicar_Hora_Feliz As Global.System.Data.DataColumn
        
        Private columnG1_Edicion_Aut_Menu As Global.System.Data.DataColumn
        
        Private columnG1_Edicion_Aut_FastFood As Global.System.Data.DataColumn
        
        Private columnG1_Peticion_Cambio As Global.System.Data.DataColumn
        
        Private columnG2_Grupo_Activo As Global.System.Data.DataColumn
        
        Private columnG2_Num_Plantilla As Global.System.Data.DataColumn
        
        Private columnG2_Num_Perfil_DepArt As Global.System.Data.DataColumn
        
        Private columnG2_Ticket_Barra As Global.System.Data.DataColumn
        
        Private columnG2_Impresora_TicBarra As Global.System.Data.DataColumn
        
        Private columnG2_Diseno_TicBarra As Global.System.Data.DataColumn
        
        Private columnG2_Impresora_Comprobante_TicBarra As Global.System.Data.DataColumn
        
        Private columnG2_Diseno_Comprobante_TicBarra As Global.System.Data.DataColumn
        
        Private columnG2_Ticket_Mesa As Global.System.Data.DataColumn
        
        Private columnG2_Impresora_TicMesa As Global.System.Data.DataColumn
        
        Private columnG2_Diseno_TicMesa As Global.System.Data.DataColumn
        
        Private columnG2_Impresora_Comprobante_TicMesa As Global.System.Data.DataColumn
        
        Private columnG2_Diseno_Comprobante_TicMesa As Global.System.Data.DataColumn
        
        Private columnG2_Salon1 As Global.System.Data.DataColumn
        
        Private columnG2_Salon2 As Global.System.Data.DataColumn
        
        Private columnG2_Salon3 As Global.System.Data.DataColumn
        
        Private columnG2_Salon4 As Global.System.Data.DataColumn
        
        Private columnG2_Salon5 As Global.System.Data.DataColumn
        
        Private columnG2_Peticion_Comensales As Global.System.Data.DataColumn
        
        Private columnG2_Aplicar_Hora_Feliz As Global.System.Data.DataColumn
        
        Private columnG2_Edicion_Aut_Menu As Global.System.Data.DataColumn
        
        Private columnG2_Edicion_Aut_FastFood As Global.System.Data.DataColumn
        
        Private columnG2_Peticion_Cambio As Global.System.Data.DataColumn
        
        Private columnG3_Grupo_Activo As Global.System.Data.DataColumn
        
        Private columnG3_Num_Plantilla As Global.System.Data.DataColumn
        
        Private columnG3_Num_Perfil_DepArt As Global.System.Data.DataColumn
        
        Private columnG3_Ticket_Barra As Global.System.Data.DataColumn
        
        Private columnG3_Impresora_TicBarra As Global.System.Data.DataColumn
        
        Private columnG3_Diseno_TicBarra As Global.System.Data.DataColumn
        
        Private columnG3_Impresora_Comprobante_TicBarra As Global.System.Data.DataColumn
        
        Private columnG3_Diseno_Comprobante_TicBarra As Global.System.Data.DataColumn
        
        Private columnG3_Ticket_Mesa As Global.System.Data.DataColumn
        
        Private columnG3_Impresora_TicMesa As Global.System.Data.DataColumn
        
        Private columnG3_Diseno_TicMesa As Global.System.Data.DataColumn
        
        Private columnG3_Impresora_Comprobante_TicMesa As Global.System.Data.DataColumn
        
        Private columnG3_Diseno_Comprobante_TicMesa As Global.System.Data.DataColumn
        
        Private columnG3_Salon1 As Global.System.Data.DataColumn
        
        Private columnG3_Salon2 As Global.System.Data.DataColumn
        
        Private columnG3_Salon3 As Global.System.Data.DataColumn
        
        Private columnG3_Salon4 As Global.System.Data.DataColumn
        
        Private columnG3_Salon5 As Global.System.Data.DataColumn
        
        Private columnG3_Peticion_Comensales As Global.System.Data.DataColumn
        
        Private columnG3_Aplicar_Hora_Feliz As Global.System.Data.DataColumn
        
        Private columnG3_Edicion_Aut_Menu As Global.System.Data.DataColumn
        
        Private columnG3_Edicion_Aut_FastFood As Global.System.Data.DataColumn
        
        Private columnG3_Peticion_Cambio As Global.System.Data.DataColumn
        
        Private columnForzadoSol As Global.System.Data.DataColumn
        
        Private columnG1_Descripcion As Global.System.Data.DataColumn
        
        Private columnG2_Descripcion As Global.System.Data.DataColumn
        
        Private columnG3_Descripcion As Global.System.Data.DataColumn
        
        Private columnG1_Modo_Nombres_Largos As Global.System.Data.DataColumn
        
        Private columnG2_Modo_Nombres_Largos As Global.System.Data.DataColumn
        
        Private columnG3_Modo_Nombres_Largos As Global.System.Data.DataColumn
        
        Private columnG1_Visualizar_Nivel_Comandas As Global.System.Data.DataColumn
        
        Private columnG2_Visualizar_Nivel_Comandas As Global.System.Data.DataColumn
        
        Private columnG3_Visualizar_Nivel_Comandas As Global.System.Data.DataColumn
        
        Private columnG1_Pago_Directo As Global.System.Data.DataColumn
        
        Private columnG2_Pago_Directo As Global.System.Data.DataColumn
        
        Private columnG3_Pago_Directo As Global.System.Data.DataColumn
        
        Private columnG1_No_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn
        
        Private columnG2_No_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn
        
        Private columnG3_No_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn
        
        Private columnTipoConexion As Global.System.Data.DataColumn
        
        Private columnG1_Obligatorio_EntrarComensales As Global.System.Data.DataColumn
        
        Private columnG2_Obligatorio_EntrarComensales As Global.System.Data.DataColumn
        
        Private columnG3_Obligatorio_EntrarComensales As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_GalvoniaRowChanging As Config_GalvoniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_GalvoniaRowChanged As Config_GalvoniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_GalvoniaRowDeleting As Config_GalvoniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_GalvoniaRowDeleted As Config_GalvoniaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Galvonia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
