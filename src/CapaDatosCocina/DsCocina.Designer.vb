Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsCocina"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsCocina
    Inherits Global.System.Data.DataSet
    
    Private tableCocina_Cabecera As Cocina_CabeceraDataTable
    
    Private tableCocina_Nivel As Cocina_NivelDataTable
    
    Private tableCocina_Lineas As Cocina_LineasDataTable
    
    Private tableCocina_Comentarios_Lineas As Cocina_Comentarios_LineasDataTable
    
    Private tableCocina_Menu As Cocina_MenuDataTable
    
    Private tableCocina_Fastfood As Cocina_FastfoodDataTable
    
    Private tableCocina_Suplementos As Cocina_SuplementosDataTable
    
    Private tableCocina_Comentarios_Menu As Cocina_Comentarios_MenuDataTable
    
    Private tableCocina_Comentarios_Suplementos As Cocina_Comentarios_SuplementosDataTable
    
    Private tableCocina_Packs As Cocina_PacksDataTable
    
    Private tableCocina_Suplementos_Packs As Cocina_Suplementos_PacksDataTable
    
    Private relationCabecera_Nivel As Global.System.Data.DataRelation
    
    Private relationNivel_Lineas As Global.System.Data.DataRelation
    
    Private relationLineas_Comentarios As Global.System.Data.DataRelation
    
    Private relationLineas_Fastfood As Global.System.Data.DataRelation
    
    Private relationLineas_Suplementos As Global.System.Data.DataRelation
    
    Private relationSuplementos_Comentarios As Global.System.Data.DataRelation
    
    Private relationLineas_Menu As Global.System.Data.DataRelation
    
    Private relationMenu_Comentarios As Global.System.Data.DataRelation
    
    Private relationLineas_Cambios As Global.System.Data.DataRelation
    
    Private relationMenu_Cambios As Global.System.Data.DataRelation
    
    Private relationCocina_Lineas_Cocina_Packs As Global.System.Data.DataRelation
    
    Private relationCocina_Packs_Cocina_Suplementos_Packs As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Cocina_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_CabeceraDataTable(ds.Tables("Cocina_Cabecera")))
            End If
            If (Not (ds.Tables("Cocina_Nivel")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_NivelDataTable(ds.Tables("Cocina_Nivel")))
            End If
            If (Not (ds.Tables("Cocina_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_LineasDataTable(ds.Tables("Cocina_Lineas")))
            End If
            If (Not (ds.Tables("Cocina_Comentarios_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Comentarios_LineasDataTable(ds.Tables("Cocina_Comentarios_Lineas")))
            End If
            If (Not (ds.Tables("Cocina_Menu")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_MenuDataTable(ds.Tables("Cocina_Menu")))
            End If
            If (Not (ds.Tables("Cocina_Fastfood")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_FastfoodDataTable(ds.Tables("Cocina_Fastfood")))
            End If
            If (Not (ds.Tables("Cocina_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_SuplementosDataTable(ds.Tables("Cocina_Suplementos")))
            End If
            If (Not (ds.Tables("Cocina_Comentarios_Menu")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Comentarios_MenuDataTable(ds.Tables("Cocina_Comentarios_Menu")))
            End If
            If (Not (ds.Tables("Cocina_Comentarios_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Comentarios_SuplementosDataTable(ds.Tables("Cocina_Comentarios_Suplementos")))
            End If
            If (Not (ds.Tables("Cocina_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_PacksDataTable(ds.Tables("Cocina_Packs")))
            End If
            If (Not (ds.Tables("Cocina_Suplementos_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Suplementos_PacksDataTable(ds.Tables("Cocina_Suplementos_Packs")))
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
    Public ReadOnly Property Cocina_Cabecera() As Cocina_CabeceraDataTable
        Get
            Return Me.tableCocina_Cabecera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Nivel() As Cocina_NivelDataTable
        Get
            Return Me.tableCocina_Nivel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Lineas() As Cocina_LineasDataTable
        Get
            Return Me.tableCocina_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Comentarios_Lineas() As Cocina_Comentarios_LineasDataTable
        Get
            Return Me.tableCocina_Comentarios_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Menu() As Cocina_MenuDataTable
        Get
            Return Me.tableCocina_Menu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Fastfood() As Cocina_FastfoodDataTable
        Get
            Return Me.tableCocina_Fastfood
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Suplementos() As Cocina_SuplementosDataTable
        Get
            Return Me.tableCocina_Suplementos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Comentarios_Menu() As Cocina_Comentarios_MenuDataTable
        Get
            Return Me.tableCocina_Comentarios_Menu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Comentarios_Suplementos() As Cocina_Comentarios_SuplementosDataTable
        Get
            Return Me.tableCocina_Comentarios_Suplementos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Packs() As Cocina_PacksDataTable
        Get
            Return Me.tableCocina_Packs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cocina_Suplementos_Packs() As Cocina_Suplementos_PacksDataTable
        Get
            Return Me.tableCocina_Suplementos_Packs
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
        Dim cln As DsCocina = CType(MyBase.Clone,DsCocina)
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
            If (Not (ds.Tables("Cocina_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_CabeceraDataTable(ds.Tables("Cocina_Cabecera")))
            End If
            If (Not (ds.Tables("Cocina_Nivel")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_NivelDataTable(ds.Tables("Cocina_Nivel")))
            End If
            If (Not (ds.Tables("Cocina_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_LineasDataTable(ds.Tables("Cocina_Lineas")))
            End If
            If (Not (ds.Tables("Cocina_Comentarios_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Comentarios_LineasDataTable(ds.Tables("Cocina_Comentarios_Lineas")))
            End If
            If (Not (ds.Tables("Cocina_Menu")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_MenuDataTable(ds.Tables("Cocina_Menu")))
            End If
            If (Not (ds.Tables("Cocina_Fastfood")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_FastfoodDataTable(ds.Tables("Cocina_Fastfood")))
            End If
            If (Not (ds.Tables("Cocina_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_SuplementosDataTable(ds.Tables("Cocina_Suplementos")))
            End If
            If (Not (ds.Tables("Cocina_Comentarios_Menu")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Comentarios_MenuDataTable(ds.Tables("Cocina_Comentarios_Menu")))
            End If
            If (Not (ds.Tables("Cocina_Comentarios_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Comentarios_SuplementosDataTable(ds.Tables("Cocina_Comentarios_Suplementos")))
            End If
            If (Not (ds.Tables("Cocina_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_PacksDataTable(ds.Tables("Cocina_Packs")))
            End If
            If (Not (ds.Tables("Cocina_Suplementos_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Cocina_Suplementos_PacksDataTable(ds.Tables("Cocina_Suplementos_Packs")))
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
        Me.tableCocina_Cabecera = CType(MyBase.Tables("Cocina_Cabecera"),Cocina_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Cabecera) Is Nothing) Then
                Me.tableCocina_Cabecera.InitVars
            End If
        End If
        Me.tableCocina_Nivel = CType(MyBase.Tables("Cocina_Nivel"),Cocina_NivelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Nivel) Is Nothing) Then
                Me.tableCocina_Nivel.InitVars
            End If
        End If
        Me.tableCocina_Lineas = CType(MyBase.Tables("Cocina_Lineas"),Cocina_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Lineas) Is Nothing) Then
                Me.tableCocina_Lineas.InitVars
            End If
        End If
        Me.tableCocina_Comentarios_Lineas = CType(MyBase.Tables("Cocina_Comentarios_Lineas"),Cocina_Comentarios_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Comentarios_Lineas) Is Nothing) Then
                Me.tableCocina_Comentarios_Lineas.InitVars
            End If
        End If
        Me.tableCocina_Menu = CType(MyBase.Tables("Cocina_Menu"),Cocina_MenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Menu) Is Nothing) Then
                Me.tableCocina_Menu.InitVars
            End If
        End If
        Me.tableCocina_Fastfood = CType(MyBase.Tables("Cocina_Fastfood"),Cocina_FastfoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Fastfood) Is Nothing) Then
                Me.tableCocina_Fastfood.InitVars
            End If
        End If
        Me.tableCocina_Suplementos = CType(MyBase.Tables("Cocina_Suplementos"),Cocina_SuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Suplementos) Is Nothing) Then
                Me.tableCocina_Suplementos.InitVars
            End If
        End If
        Me.tableCocina_Comentarios_Menu = CType(MyBase.Tables("Cocina_Comentarios_Menu"),Cocina_Comentarios_MenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Comentarios_Menu) Is Nothing) Then
                Me.tableCocina_Comentarios_Menu.InitVars
            End If
        End If
        Me.tableCocina_Comentarios_Suplementos = CType(MyBase.Tables("Cocina_Comentarios_Suplementos"),Cocina_Comentarios_SuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Comentarios_Suplementos) Is Nothing) Then
                Me.tableCocina_Comentarios_Suplementos.InitVars
            End If
        End If
        Me.tableCocina_Packs = CType(MyBase.Tables("Cocina_Packs"),Cocina_PacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Packs) Is Nothing) Then
                Me.tableCocina_Packs.InitVars
            End If
        End If
        Me.tableCocina_Suplementos_Packs = CType(MyBase.Tables("Cocina_Suplementos_Packs"),Cocina_Suplementos_PacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCocina_Suplementos_Packs) Is Nothing) Then
                Me.tableCocina_Suplementos_Packs.InitVars
            End If
        End If
        Me.relationCabecera_Nivel = Me.Relations("Cabecera_Nivel")
        Me.relationNivel_Lineas = Me.Relations("Nivel_Lineas")
        Me.relationLineas_Comentarios = Me.Relations("Lineas_Comentarios")
        Me.relationLineas_Fastfood = Me.Relations("Lineas_Fastfood")
        Me.relationLineas_Suplementos = Me.Relations("Lineas_Suplementos")
        Me.relationSuplementos_Comentarios = Me.Relations("Suplementos_Comentarios")
        Me.relationLineas_Menu = Me.Relations("Lineas_Menu")
        Me.relationMenu_Comentarios = Me.Relations("Menu_Comentarios")
        Me.relationLineas_Cambios = Me.Relations("Lineas_Cambios")
        Me.relationMenu_Cambios = Me.Relations("Menu_Cambios")
        Me.relationCocina_Lineas_Cocina_Packs = Me.Relations("Cocina_Lineas_Cocina_Packs")
        Me.relationCocina_Packs_Cocina_Suplementos_Packs = Me.Relations("Cocina_Packs_Cocina_Suplementos_Packs")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsCocina"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCocina.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCocina_Cabecera = New Cocina_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableCocina_Cabecera)
        Me.tableCocina_Nivel = New Cocina_NivelDataTable()
        MyBase.Tables.Add(Me.tableCocina_Nivel)
        Me.tableCocina_Lineas = New Cocina_LineasDataTable()
        MyBase.Tables.Add(Me.tableCocina_Lineas)
        Me.tableCocina_Comentarios_Lineas = New Cocina_Comentarios_LineasDataTable()
        MyBase.Tables.Add(Me.tableCocina_Comentarios_Lineas)
        Me.tableCocina_Menu = New Cocina_MenuDataTable()
        MyBase.Tables.Add(Me.tableCocina_Menu)
        Me.tableCocina_Fastfood = New Cocina_FastfoodDataTable()
        MyBase.Tables.Add(Me.tableCocina_Fastfood)
        Me.tableCocina_Suplementos = New Cocina_SuplementosDataTable()
        MyBase.Tables.Add(Me.tableCocina_Suplementos)
        Me.tableCocina_Comentarios_Menu = New Cocina_Comentarios_MenuDataTable()
        MyBase.Tables.Add(Me.tableCocina_Comentarios_Menu)
        Me.tableCocina_Comentarios_Suplementos = New Cocina_Comentarios_SuplementosDataTable()
        MyBase.Tables.Add(Me.tableCocina_Comentarios_Suplementos)
        Me.tableCocina_Packs = New Cocina_PacksDataTable()
        MyBase.Tables.Add(Me.tableCocina_Packs)
        Me.tableCocina_Suplementos_Packs = New Cocina_Suplementos_PacksDataTable()
        MyBase.Tables.Add(Me.tableCocina_Suplementos_Packs)
        Me.relationCabecera_Nivel = New Global.System.Data.DataRelation("Cabecera_Nivel", New Global.System.Data.DataColumn() {Me.tableCocina_Cabecera.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Nivel.IdColumn}, false)
        Me.Relations.Add(Me.relationCabecera_Nivel)
        Me.relationNivel_Lineas = New Global.System.Data.DataRelation("Nivel_Lineas", New Global.System.Data.DataColumn() {Me.tableCocina_Nivel.IdColumn, Me.tableCocina_Nivel.NivelColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.IdColumn, Me.tableCocina_Lineas.NivelColumn}, false)
        Me.Relations.Add(Me.relationNivel_Lineas)
        Me.relationLineas_Comentarios = New Global.System.Data.DataRelation("Lineas_Comentarios", New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.IdColumn, Me.tableCocina_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Comentarios_Lineas.IdColumn, Me.tableCocina_Comentarios_Lineas.Linea_CocinaColumn}, false)
        Me.Relations.Add(Me.relationLineas_Comentarios)
        Me.relationLineas_Fastfood = New Global.System.Data.DataRelation("Lineas_Fastfood", New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.IdColumn, Me.tableCocina_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Fastfood.IdColumn, Me.tableCocina_Fastfood.Linea_CocinaColumn}, false)
        Me.Relations.Add(Me.relationLineas_Fastfood)
        Me.relationLineas_Suplementos = New Global.System.Data.DataRelation("Lineas_Suplementos", New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.IdColumn, Me.tableCocina_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Suplementos.IdColumn, Me.tableCocina_Suplementos.Linea_CocinaColumn}, false)
        Me.Relations.Add(Me.relationLineas_Suplementos)
        Me.relationSuplementos_Comentarios = New Global.System.Data.DataRelation("Suplementos_Comentarios", New Global.System.Data.DataColumn() {Me.tableCocina_Suplementos.IdColumn, Me.tableCocina_Suplementos.Linea_CocinaColumn, Me.tableCocina_Suplementos.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Comentarios_Suplementos.IdColumn, Me.tableCocina_Comentarios_Suplementos.Linea_CocinaColumn, Me.tableCocina_Comentarios_Suplementos.Linea_SuplementosColumn}, false)
        Me.Relations.Add(Me.relationSuplementos_Comentarios)
        Me.relationLineas_Menu = New Global.System.Data.DataRelation("Lineas_Menu", New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.IdColumn, Me.tableCocina_Lineas.NivelColumn, Me.tableCocina_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Menu.IdColumn, Me.tableCocina_Menu.NivelColumn, Me.tableCocina_Menu.Linea_CocinaColumn}, false)
        Me.Relations.Add(Me.relationLineas_Menu)
        Me.relationMenu_Comentarios = New Global.System.Data.DataRelation("Menu_Comentarios", New Global.System.Data.DataColumn() {Me.tableCocina_Menu.IdColumn, Me.tableCocina_Menu.NivelColumn, Me.tableCocina_Menu.Linea_CocinaColumn, Me.tableCocina_Menu.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Comentarios_Menu.IdColumn, Me.tableCocina_Comentarios_Menu.NivelColumn, Me.tableCocina_Comentarios_Menu.Linea_CocinaColumn, Me.tableCocina_Comentarios_Menu.Linea_MenuColumn}, false)
        Me.Relations.Add(Me.relationMenu_Comentarios)
        Me.relationLineas_Cambios = New Global.System.Data.DataRelation("Lineas_Cambios", New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.Linea_CambioColumn, Me.tableCocina_Lineas.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.LineaColumn, Me.tableCocina_Lineas.IdColumn}, false)
        Me.Relations.Add(Me.relationLineas_Cambios)
        Me.relationMenu_Cambios = New Global.System.Data.DataRelation("Menu_Cambios", New Global.System.Data.DataColumn() {Me.tableCocina_Menu.Linea_CambioColumn, Me.tableCocina_Menu.Linea_CocinaColumn, Me.tableCocina_Menu.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Menu.LineaColumn, Me.tableCocina_Menu.Linea_CocinaColumn, Me.tableCocina_Menu.IdColumn}, false)
        Me.Relations.Add(Me.relationMenu_Cambios)
        Me.relationCocina_Lineas_Cocina_Packs = New Global.System.Data.DataRelation("Cocina_Lineas_Cocina_Packs", New Global.System.Data.DataColumn() {Me.tableCocina_Lineas.IdColumn, Me.tableCocina_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Packs.IdColumn, Me.tableCocina_Packs.Linea_CocinaColumn}, false)
        Me.Relations.Add(Me.relationCocina_Lineas_Cocina_Packs)
        Me.relationCocina_Packs_Cocina_Suplementos_Packs = New Global.System.Data.DataRelation("Cocina_Packs_Cocina_Suplementos_Packs", New Global.System.Data.DataColumn() {Me.tableCocina_Packs.IdColumn, Me.tableCocina_Packs.Linea_CocinaColumn, Me.tableCocina_Packs.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableCocina_Suplementos_Packs.IdColumn, Me.tableCocina_Suplementos_Packs.Linea_CocinaColumn, Me.tableCocina_Suplementos_Packs.Linea_packColumn}, false)
        Me.Relations.Add(Me.relationCocina_Packs_Cocina_Suplementos_Packs)
    End Sub
    
End Class
