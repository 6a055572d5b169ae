Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsMonitorCocina"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsMonitorCocina
    Inherits Global.System.Data.DataSet
    
    Private tableLineasComentarios As LineasComentariosDataTable
    
    Private tableLineasFastFood As LineasFastFoodDataTable
    
    Private tableLineasSuplementos As LineasSuplementosDataTable
    
    Private tableSuplementosComentarios As SuplementosComentariosDataTable
    
    Private tableComandasLineas As ComandasLineasDataTable
    
    Private tableComandaNiveles As ComandaNivelesDataTable
    
    Private tableCabeceraComanda As CabeceraComandaDataTable
    
    Private tableNivelPlatos As NivelPlatosDataTable
    
    Private tableVistaResumen As VistaResumenDataTable
    
    Private tableLineasPack As LineasPackDataTable
    
    Private tableSuplementosPack As SuplementosPackDataTable
    
    Private tableLineasTraspasos As LineasTraspasosDataTable
    
    Private tableVistaResumenPlatosDetalle As VistaResumenPlatosDetalleDataTable
    
    Private tableAvisoDeComanda As AvisoDeComandaDataTable
    
    Private tableAvisoDeLineaComanda As AvisoDeLineaComandaDataTable
    
    Private relationFK_SuplementosComentarios_LineasSuplementos As Global.System.Data.DataRelation
    
    Private relationFK_LineasComentarios_ComandasLineas As Global.System.Data.DataRelation
    
    Private relationFK_LineasFastFood_ComandasLineas As Global.System.Data.DataRelation
    
    Private relationFK_LineasSuplementos_ComandasLineas As Global.System.Data.DataRelation
    
    Private relationFK_ComandaNiveles_CabeceraComanda As Global.System.Data.DataRelation
    
    Private relationFK_ComandaNiveles_NivelPlatos As Global.System.Data.DataRelation
    
    Private relationFK_ComandasLineas_CN As Global.System.Data.DataRelation
    
    Private relationFK_LineasPack_ComandasLineas As Global.System.Data.DataRelation
    
    Private relationFK_SuplementosPack_LineasPack As Global.System.Data.DataRelation
    
    Private relationFK_LineasTraspasos_ComandasLineas As Global.System.Data.DataRelation
    
    Private relationVistaResumen_VistaResumenPlatosDetalle As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("LineasComentarios")) Is Nothing) Then
                MyBase.Tables.Add(New LineasComentariosDataTable(ds.Tables("LineasComentarios")))
            End If
            If (Not (ds.Tables("LineasFastFood")) Is Nothing) Then
                MyBase.Tables.Add(New LineasFastFoodDataTable(ds.Tables("LineasFastFood")))
            End If
            If (Not (ds.Tables("LineasSuplementos")) Is Nothing) Then
                MyBase.Tables.Add(New LineasSuplementosDataTable(ds.Tables("LineasSuplementos")))
            End If
            If (Not (ds.Tables("SuplementosComentarios")) Is Nothing) Then
                MyBase.Tables.Add(New SuplementosComentariosDataTable(ds.Tables("SuplementosComentarios")))
            End If
            If (Not (ds.Tables("ComandasLineas")) Is Nothing) Then
                MyBase.Tables.Add(New ComandasLineasDataTable(ds.Tables("ComandasLineas")))
            End If
            If (Not (ds.Tables("ComandaNiveles")) Is Nothing) Then
                MyBase.Tables.Add(New ComandaNivelesDataTable(ds.Tables("ComandaNiveles")))
            End If
            If (Not (ds.Tables("CabeceraComanda")) Is Nothing) Then
                MyBase.Tables.Add(New CabeceraComandaDataTable(ds.Tables("CabeceraComanda")))
            End If
            If (Not (ds.Tables("NivelPlatos")) Is Nothing) Then
                MyBase.Tables.Add(New NivelPlatosDataTable(ds.Tables("NivelPlatos")))
            End If
            If (Not (ds.Tables("VistaResumen")) Is Nothing) Then
                MyBase.Tables.Add(New VistaResumenDataTable(ds.Tables("VistaResumen")))
            End If
            If (Not (ds.Tables("LineasPack")) Is Nothing) Then
                MyBase.Tables.Add(New LineasPackDataTable(ds.Tables("LineasPack")))
            End If
            If (Not (ds.Tables("SuplementosPack")) Is Nothing) Then
                MyBase.Tables.Add(New SuplementosPackDataTable(ds.Tables("SuplementosPack")))
            End If
            If (Not (ds.Tables("LineasTraspasos")) Is Nothing) Then
                MyBase.Tables.Add(New LineasTraspasosDataTable(ds.Tables("LineasTraspasos")))
            End If
            If (Not (ds.Tables("VistaResumenPlatosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New VistaResumenPlatosDetalleDataTable(ds.Tables("VistaResumenPlatosDetalle")))
            End If
            If (Not (ds.Tables("AvisoDeComanda")) Is Nothing) Then
                MyBase.Tables.Add(New AvisoDeComandaDataTable(ds.Tables("AvisoDeComanda")))
            End If
            If (Not (ds.Tables("AvisoDeLineaComanda")) Is Nothing) Then
                MyBase.Tables.Add(New AvisoDeLineaComandaDataTable(ds.Tables("AvisoDeLineaComanda")))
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
    Public ReadOnly Property LineasComentarios() As LineasComentariosDataTable
        Get
            Return Me.tableLineasComentarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineasFastFood() As LineasFastFoodDataTable
        Get
            Return Me.tableLineasFastFood
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineasSuplementos() As LineasSuplementosDataTable
        Get
            Return Me.tableLineasSuplementos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SuplementosComentarios() As SuplementosComentariosDataTable
        Get
            Return Me.tableSuplementosComentarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComandasLineas() As ComandasLineasDataTable
        Get
            Return Me.tableComandasLineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComandaNiveles() As ComandaNivelesDataTable
        Get
            Return Me.tableComandaNiveles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CabeceraComanda() As CabeceraComandaDataTable
        Get
            Return Me.tableCabeceraComanda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NivelPlatos() As NivelPlatosDataTable
        Get
            Return Me.tableNivelPlatos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaResumen() As VistaResumenDataTable
        Get
            Return Me.tableVistaResumen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineasPack() As LineasPackDataTable
        Get
            Return Me.tableLineasPack
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SuplementosPack() As SuplementosPackDataTable
        Get
            Return Me.tableSuplementosPack
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineasTraspasos() As LineasTraspasosDataTable
        Get
            Return Me.tableLineasTraspasos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaResumenPlatosDetalle() As VistaResumenPlatosDetalleDataTable
        Get
            Return Me.tableVistaResumenPlatosDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AvisoDeComanda() As AvisoDeComandaDataTable
        Get
            Return Me.tableAvisoDeComanda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AvisoDeLineaComanda() As AvisoDeLineaComandaDataTable
        Get
            Return Me.tableAvisoDeLineaComanda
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
        Dim cln As DsMonitorCocina = CType(MyBase.Clone,DsMonitorCocina)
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
            If (Not (ds.Tables("LineasComentarios")) Is Nothing) Then
                MyBase.Tables.Add(New LineasComentariosDataTable(ds.Tables("LineasComentarios")))
            End If
            If (Not (ds.Tables("LineasFastFood")) Is Nothing) Then
                MyBase.Tables.Add(New LineasFastFoodDataTable(ds.Tables("LineasFastFood")))
            End If
            If (Not (ds.Tables("LineasSuplementos")) Is Nothing) Then
                MyBase.Tables.Add(New LineasSuplementosDataTable(ds.Tables("LineasSuplementos")))
            End If
            If (Not (ds.Tables("SuplementosComentarios")) Is Nothing) Then
                MyBase.Tables.Add(New SuplementosComentariosDataTable(ds.Tables("SuplementosComentarios")))
            End If
            If (Not (ds.Tables("ComandasLineas")) Is Nothing) Then
                MyBase.Tables.Add(New ComandasLineasDataTable(ds.Tables("ComandasLineas")))
            End If
            If (Not (ds.Tables("ComandaNiveles")) Is Nothing) Then
                MyBase.Tables.Add(New ComandaNivelesDataTable(ds.Tables("ComandaNiveles")))
            End If
            If (Not (ds.Tables("CabeceraComanda")) Is Nothing) Then
                MyBase.Tables.Add(New CabeceraComandaDataTable(ds.Tables("CabeceraComanda")))
            End If
            If (Not (ds.Tables("NivelPlatos")) Is Nothing) Then
                MyBase.Tables.Add(New NivelPlatosDataTable(ds.Tables("NivelPlatos")))
            End If
            If (Not (ds.Tables("VistaResumen")) Is Nothing) Then
                MyBase.Tables.Add(New VistaResumenDataTable(ds.Tables("VistaResumen")))
            End If
            If (Not (ds.Tables("LineasPack")) Is Nothing) Then
                MyBase.Tables.Add(New LineasPackDataTable(ds.Tables("LineasPack")))
            End If
            If (Not (ds.Tables("SuplementosPack")) Is Nothing) Then
                MyBase.Tables.Add(New SuplementosPackDataTable(ds.Tables("SuplementosPack")))
            End If
            If (Not (ds.Tables("LineasTraspasos")) Is Nothing) Then
                MyBase.Tables.Add(New LineasTraspasosDataTable(ds.Tables("LineasTraspasos")))
            End If
            If (Not (ds.Tables("VistaResumenPlatosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New VistaResumenPlatosDetalleDataTable(ds.Tables("VistaResumenPlatosDetalle")))
            End If
            If (Not (ds.Tables("AvisoDeComanda")) Is Nothing) Then
                MyBase.Tables.Add(New AvisoDeComandaDataTable(ds.Tables("AvisoDeComanda")))
            End If
            If (Not (ds.Tables("AvisoDeLineaComanda")) Is Nothing) Then
                MyBase.Tables.Add(New AvisoDeLineaComandaDataTable(ds.Tables("AvisoDeLineaComanda")))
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
        Me.tableLineasComentarios = CType(MyBase.Tables("LineasComentarios"),LineasComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineasComentarios) Is Nothing) Then
                Me.tableLineasComentarios.InitVars
            End If
        End If
        Me.tableLineasFastFood = CType(MyBase.Tables("LineasFastFood"),LineasFastFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineasFastFood) Is Nothing) Then
                Me.tableLineasFastFood.InitVars
            End If
        End If
        Me.tableLineasSuplementos = CType(MyBase.Tables("LineasSuplementos"),LineasSuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineasSuplementos) Is Nothing) Then
                Me.tableLineasSuplementos.InitVars
            End If
        End If
        Me.tableSuplementosComentarios = CType(MyBase.Tables("SuplementosComentarios"),SuplementosComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuplementosComentarios) Is Nothing) Then
                Me.tableSuplementosComentarios.InitVars
            End If
        End If
        Me.tableComandasLineas = CType(MyBase.Tables("ComandasLineas"),ComandasLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandasLineas) Is Nothing) Then
                Me.tableComandasLineas.InitVars
            End If
        End If
        Me.tableComandaNiveles = CType(MyBase.Tables("ComandaNiveles"),ComandaNivelesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComandaNiveles) Is Nothing) Then
                Me.tableComandaNiveles.InitVars
            End If
        End If
        Me.tableCabeceraComanda = CType(MyBase.Tables("CabeceraComanda"),CabeceraComandaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCabeceraComanda) Is Nothing) Then
                Me.tableCabeceraComanda.InitVars
            End If
        End If
        Me.tableNivelPlatos = CType(MyBase.Tables("NivelPlatos"),NivelPlatosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNivelPlatos) Is Nothing) Then
                Me.tableNivelPlatos.InitVars
            End If
        End If
        Me.tableVistaResumen = CType(MyBase.Tables("VistaResumen"),VistaResumenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaResumen) Is Nothing) Then
                Me.tableVistaResumen.InitVars
            End If
        End If
        Me.tableLineasPack = CType(MyBase.Tables("LineasPack"),LineasPackDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineasPack) Is Nothing) Then
                Me.tableLineasPack.InitVars
            End If
        End If
        Me.tableSuplementosPack = CType(MyBase.Tables("SuplementosPack"),SuplementosPackDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuplementosPack) Is Nothing) Then
                Me.tableSuplementosPack.InitVars
            End If
        End If
        Me.tableLineasTraspasos = CType(MyBase.Tables("LineasTraspasos"),LineasTraspasosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineasTraspasos) Is Nothing) Then
                Me.tableLineasTraspasos.InitVars
            End If
        End If
        Me.tableVistaResumenPlatosDetalle = CType(MyBase.Tables("VistaResumenPlatosDetalle"),VistaResumenPlatosDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaResumenPlatosDetalle) Is Nothing) Then
                Me.tableVistaResumenPlatosDetalle.InitVars
            End If
        End If
        Me.tableAvisoDeComanda = CType(MyBase.Tables("AvisoDeComanda"),AvisoDeComandaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvisoDeComanda) Is Nothing) Then
                Me.tableAvisoDeComanda.InitVars
            End If
        End If
        Me.tableAvisoDeLineaComanda = CType(MyBase.Tables("AvisoDeLineaComanda"),AvisoDeLineaComandaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvisoDeLineaComanda) Is Nothing) Then
                Me.tableAvisoDeLineaComanda.InitVars
            End If
        End If
        Me.relationFK_SuplementosComentarios_LineasSuplementos = Me.Relations("FK_SuplementosComentarios_LineasSuplementos")
        Me.relationFK_LineasComentarios_ComandasLineas = Me.Relations("FK_LineasComentarios_ComandasLineas")
        Me.relationFK_LineasFastFood_ComandasLineas = Me.Relations("FK_LineasFastFood_ComandasLineas")
        Me.relationFK_LineasSuplementos_ComandasLineas = Me.Relations("FK_LineasSuplementos_ComandasLineas")
        Me.relationFK_ComandaNiveles_CabeceraComanda = Me.Relations("FK_ComandaNiveles_CabeceraComanda")
        Me.relationFK_ComandaNiveles_NivelPlatos = Me.Relations("FK_ComandaNiveles_NivelPlatos")
        Me.relationFK_ComandasLineas_CN = Me.Relations("FK_ComandasLineas_CN")
        Me.relationFK_LineasPack_ComandasLineas = Me.Relations("FK_LineasPack_ComandasLineas")
        Me.relationFK_SuplementosPack_LineasPack = Me.Relations("FK_SuplementosPack_LineasPack")
        Me.relationFK_LineasTraspasos_ComandasLineas = Me.Relations("FK_LineasTraspasos_ComandasLineas")
        Me.relationVistaResumen_VistaResumenPlatosDetalle = Me.Relations("VistaResumen_VistaResumenPlatosDetalle")
    End Sub
    
End Class
