Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsComandas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Private tableSD_Comandas As SD_ComandasDataTable
    
    Private tableComandas_Lineas As Comandas_LineasDataTable
    
    Private tableComandas_Comentarios As Comandas_ComentariosDataTable
    
    Private tableComandas_Fastfood As Comandas_FastfoodDataTable
    
    Private tableComandas_LotesNSerie As Comandas_LotesNSerieDataTable
    
    Private tableComandas_Menus As Comandas_MenusDataTable
    
    Private tableComandas_Packs As Comandas_PacksDataTable
    
    Private tableComandas_Suplementos As Comandas_SuplementosDataTable
    
    Private tableComandas_Tratamientos As Comandas_TratamientosDataTable
    
    Private tableComandas_Pagos As Comandas_PagosDataTable
    
    Private tableComandas_Cabecera As Comandas_CabeceraDataTable
    
    Private tableSaldos_Cabecera As Saldos_CabeceraDataTable
    
    Private tableSaldos_Lineas As Saldos_LineasDataTable
    
    Private tableSaldos_Pagos As Saldos_PagosDataTable
    
    Private relationSaldos_Cabecera_Saldos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Comentarios_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Fastfood_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_LotesNSerie_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Menus_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Packs_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Suplementos_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Tratamientos_Comandas_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Lineas_Comandas_Cabecera1 As Global.System.Data.DataRelation
    
    Private relationFK_Comandas_Pagos_Comandas_Cabecera As Global.System.Data.DataRelation
    
    Private relationSaldos_Cabecera_Saldos_Pagos As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("SD_Comandas")) Is Nothing) Then
                MyBase.Tables.Add(New SD_ComandasDataTable(ds.Tables("SD_Comandas")))
            End If
            If (Not (ds.Tables("Comandas_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_LineasDataTable(ds.Tables("Comandas_Lineas")))
            End If
            If (Not (ds.Tables("Comandas_Comentarios")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_ComentariosDataTable(ds.Tables("Comandas_Comentarios")))
            End If
            If (Not (ds.Tables("Comandas_Fastfood")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_FastfoodDataTable(ds.Tables("Comandas_Fastfood")))
            End If
            If (Not (ds.Tables("Comandas_LotesNSerie")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_LotesNSerieDataTable(ds.Tables("Comandas_LotesNSerie")))
            End If
            If (Not (ds.Tables("Comandas_Menus")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_MenusDataTable(ds.Tables("Comandas_Menus")))
            End If
            If (Not (ds.Tables("Comandas_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_PacksDataTable(ds.Tables("Comandas_Packs")))
            End If
            If (Not (ds.Tables("Comandas_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_SuplementosDataTable(ds.Tables("Comandas_Suplementos")))
            End If
            If (Not (ds.Tables("Comandas_Tratamientos")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_TratamientosDataTable(ds.Tables("Comandas_Tratamientos")))
            End If
            If (Not (ds.Tables("Comandas_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_PagosDataTable(ds.Tables("Comandas_Pagos")))
            End If
            If (Not (ds.Tables("Comandas_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_CabeceraDataTable(ds.Tables("Comandas_Cabecera")))
            End If
            If (Not (ds.Tables("Saldos_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Saldos_CabeceraDataTable(ds.Tables("Saldos_Cabecera")))
            End If
            If (Not (ds.Tables("Saldos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Saldos_LineasDataTable(ds.Tables("Saldos_Lineas")))
            End If
            If (Not (ds.Tables("Saldos_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Saldos_PagosDataTable(ds.Tables("Saldos_Pagos")))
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
    Public ReadOnly Property SD_Comandas() As SD_ComandasDataTable
        Get
            Return Me.tableSD_Comandas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Lineas() As Comandas_LineasDataTable
        Get
            Return Me.tableComandas_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Comentarios() As Comandas_ComentariosDataTable
        Get
            Return Me.tableComandas_Comentarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Fastfood() As Comandas_FastfoodDataTable
        Get
            Return Me.tableComandas_Fastfood
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_LotesNSerie() As Comandas_LotesNSerieDataTable
        Get
            Return Me.tableComandas_LotesNSerie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Menus() As Comandas_MenusDataTable
        Get
            Return Me.tableComandas_Menus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Packs() As Comandas_PacksDataTable
        Get
            Return Me.tableComandas_Packs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Suplementos() As Comandas_SuplementosDataTable
        Get
            Return Me.tableComandas_Suplementos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Tratamientos() As Comandas_TratamientosDataTable
        Get
            Return Me.tableComandas_Tratamientos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Pagos() As Comandas_PagosDataTable
        Get
            Return Me.tableComandas_Pagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comandas_Cabecera() As Comandas_CabeceraDataTable
        Get
            Return Me.tableComandas_Cabecera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Saldos_Cabecera() As Saldos_CabeceraDataTable
        Get
            Return Me.tableSaldos_Cabecera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Saldos_Lineas() As Saldos_LineasDataTable
        Get
            Return Me.tableSaldos_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Saldos_Pagos() As Saldos_PagosDataTable
        Get
            Return Me.tableSaldos_Pagos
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
        Dim cln As DsComandas = CType(MyBase.Clone,DsComandas)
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
            If (Not (ds.Tables("SD_Comandas")) Is Nothing) Then
                MyBase.Tables.Add(New SD_ComandasDataTable(ds.Tables("SD_Comandas")))
            End If
            If (Not (ds.Tables("Comandas_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_LineasDataTable(ds.Tables("Comandas_Lineas")))
            End If
            If (Not (ds.Tables("Comandas_Comentarios")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_ComentariosDataTable(ds.Tables("Comandas_Comentarios")))
            End If
            If (Not (ds.Tables("Comandas_Fastfood")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_FastfoodDataTable(ds.Tables("Comandas_Fastfood")))
            End If
            If (Not (ds.Tables("Comandas_LotesNSerie")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_LotesNSerieDataTable(ds.Tables("Comandas_LotesNSerie")))
            End If
            If (Not (ds.Tables("Comandas_Menus")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_MenusDataTable(ds.Tables("Comandas_Menus")))
            End If
            If (Not (ds.Tables("Comandas_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_PacksDataTable(ds.Tables("Comandas_Packs")))
            End If
            If (Not (ds.Tables("Comandas_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_SuplementosDataTable(ds.Tables("Comandas_Suplementos")))
            End If
            If (Not (ds.Tables("Comandas_Tratamientos")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_TratamientosDataTable(ds.Tables("Comandas_Tratamientos")))
            End If
            If (Not (ds.Tables("Comandas_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_PagosDataTable(ds.Tables("Comandas_Pagos")))
            End If
            If (Not (ds.Tables("Comandas_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Comandas_CabeceraDataTable(ds.Tables("Comandas_Cabecera")))
            End If
            If (Not (ds.Tables("Saldos_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Saldos_CabeceraDataTable(ds.Tables("Saldos_Cabecera")))
            End If
            If (Not (ds.Tables("Saldos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Saldos_LineasDataTable(ds.Tables("Saldos_Lineas")))
            End If
            If (Not (ds.Tables("Saldos_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Saldos_PagosDataTable(ds.Tables("Saldos_Pagos")))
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
        Me.tableSD_Comandas = CType(MyBase.Tables("SD_Comandas"),SD_ComandasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSD_Comandas) Is Nothing) Then
                Me.tableSD_Comandas.InitVars
            End If
        End If
        Me.tableComandas_Lineas = CType(MyBase.Tables("Comandas_Lineas"),Comandas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Lineas) Is Nothing) Then
                Me.tableComandas_Lineas.InitVars
            End If
        End If
        Me.tableComandas_Comentarios = CType(MyBase.Tables("Comandas_Comentarios"),Comandas_ComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Comentarios) Is Nothing) Then
                Me.tableComandas_Comentarios.InitVars
            End If
        End If
        Me.tableComandas_Fastfood = CType(MyBase.Tables("Comandas_Fastfood"),Comandas_FastfoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Fastfood) Is Nothing) Then
                Me.tableComandas_Fastfood.InitVars
            End If
        End If
        Me.tableComandas_LotesNSerie = CType(MyBase.Tables("Comandas_LotesNSerie"),Comandas_LotesNSerieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_LotesNSerie) Is Nothing) Then
                Me.tableComandas_LotesNSerie.InitVars
            End If
        End If
        Me.tableComandas_Menus = CType(MyBase.Tables("Comandas_Menus"),Comandas_MenusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Menus) Is Nothing) Then
                Me.tableComandas_Menus.InitVars
            End If
        End If
        Me.tableComandas_Packs = CType(MyBase.Tables("Comandas_Packs"),Comandas_PacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Packs) Is Nothing) Then
                Me.tableComandas_Packs.InitVars
            End If
        End If
        Me.tableComandas_Suplementos = CType(MyBase.Tables("Comandas_Suplementos"),Comandas_SuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Suplementos) Is Nothing) Then
                Me.tableComandas_Suplementos.InitVars
            End If
        End If
        Me.tableComandas_Tratamientos = CType(MyBase.Tables("Comandas_Tratamientos"),Comandas_TratamientosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Tratamientos) Is Nothing) Then
                Me.tableComandas_Tratamientos.InitVars
            End If
        End If
        Me.tableComandas_Pagos = CType(MyBase.Tables("Comandas_Pagos"),Comandas_PagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Pagos) Is Nothing) Then
                Me.tableComandas_Pagos.InitVars
            End If
        End If
        Me.tableComandas_Cabecera = CType(MyBase.Tables("Comandas_Cabecera"),Comandas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandas_Cabecera) Is Nothing) Then
                Me.tableComandas_Cabecera.InitVars
            End If
        End If
        Me.tableSaldos_Cabecera = CType(MyBase.Tables("Saldos_Cabecera"),Saldos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaldos_Cabecera) Is Nothing) Then
                Me.tableSaldos_Cabecera.InitVars
            End If
        End If
        Me.tableSaldos_Lineas = CType(MyBase.Tables("Saldos_Lineas"),Saldos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaldos_Lineas) Is Nothing) Then
                Me.tableSaldos_Lineas.InitVars
            End If
        End If
        Me.tableSaldos_Pagos = CType(MyBase.Tables("Saldos_Pagos"),Saldos_PagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaldos_Pagos) Is Nothing) Then
                Me.tableSaldos_Pagos.InitVars
            End If
        End If
        Me.relationSaldos_Cabecera_Saldos_Lineas = Me.Relations("Saldos_Cabecera_Saldos_Lineas")
        Me.relationFK_Comandas_Comentarios_Comandas_Lineas = Me.Relations("FK_Comandas_Comentarios_Comandas_Lineas")
        Me.relationFK_Comandas_Fastfood_Comandas_Lineas = Me.Relations("FK_Comandas_Fastfood_Comandas_Lineas")
        Me.relationFK_Comandas_LotesNSerie_Comandas_Lineas = Me.Relations("FK_Comandas_LotesNSerie_Comandas_Lineas")
        Me.relationFK_Comandas_Menus_Comandas_Lineas = Me.Relations("FK_Comandas_Menus_Comandas_Lineas")
        Me.relationFK_Comandas_Packs_Comandas_Lineas = Me.Relations("FK_Comandas_Packs_Comandas_Lineas")
        Me.relationFK_Comandas_Suplementos_Comandas_Lineas = Me.Relations("FK_Comandas_Suplementos_Comandas_Lineas")
        Me.relationFK_Comandas_Tratamientos_Comandas_Lineas = Me.Relations("FK_Comandas_Tratamientos_Comandas_Lineas")
        Me.relationFK_Comandas_Lineas_Comandas_Cabecera1 = Me.Relations("FK_Comandas_Lineas_Comandas_Cabecera1")
        Me.relationFK_Comandas_Pagos_Comandas_Cabecera = Me.Relations("FK_Comandas_Pagos_Comandas_Cabecera")
        Me.relationSaldos_Cabecera_Saldos_Pagos = Me.Relations("Saldos_Cabecera_Saldos_Pagos")
    End Sub
    
End Class
