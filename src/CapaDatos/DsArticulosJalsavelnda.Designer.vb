Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsArticulosJalsavelnda"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsArticulosJalsavelnda
    Inherits Global.System.Data.DataSet
    
    Private tableVistaJalsavelndaArticulosPerfil As VistaJalsavelndaArticulosPerfilDataTable
    
    Private tableVistaJalsavelndaDepartamentosPerfil As VistaJalsavelndaDepartamentosPerfilDataTable
    
    Private tableVistaJalsavelndaComentarios As VistaJalsavelndaComentariosDataTable
    
    Private tableVistaJalsavelndaComentariosIdioma As VistaJalsavelndaComentariosIdiomaDataTable
    
    Private tableVistaJalsavelndaGruposComentario As VistaJalsavelndaGruposComentarioDataTable
    
    Private tableGrupoComentarios_Lineas_Idiomas As GrupoComentarios_Lineas_IdiomasDataTable
    
    Private tableVistaJalsavelndaAlergenos As VistaJalsavelndaAlergenosDataTable
    
    Private tableVistaJalsavelndaPlatosMenuPerfil As VistaJalsavelndaPlatosMenuPerfilDataTable
    
    Private tableVistaJalsavelndaGruposDeMenuPerfil As VistaJalsavelndaGruposDeMenuPerfilDataTable
    
    Private tableVistaJalsavelndaDepAsociadosPerfil As VistaJalsavelndaDepAsociadosPerfilDataTable
    
    Private tableVistaJalsavelndaSuplementos As VistaJalsavelndaSuplementosDataTable
    
    Private tableProprocionesJalsavelnda As ProprocionesJalsavelndaDataTable
    
    Private relationVistaJalsavelndaDepartamentosPerfil_VistaJalsavelndaArticulosPerfil As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaArticulosPerfil_VistaJalsavelndaGruposComentario As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaGruposComentario_VistaJalsavelndaComentarios As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaComentarios_VistaJalsavelndaComentariosIdioma As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaGruposComentario_GrupoComentarios_Lineas_Idiomas As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaArticulosPerfil_VistaJalsavelndaGruposDeMenuPerfil As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaGruposDeMenuPerfil_VistaJalsavelndaPlatosMenuPerfil As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaDepartamentosPerfil_VistaJalsavelndaDepAsociadosPerfil As Global.System.Data.DataRelation
    
    Private relationVistaJalsavelndaDepAsociadosPerfil_VistaJalsavelndaArticulosPerfil As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("VistaJalsavelndaArticulosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaArticulosPerfilDataTable(ds.Tables("VistaJalsavelndaArticulosPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaDepartamentosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaDepartamentosPerfilDataTable(ds.Tables("VistaJalsavelndaDepartamentosPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaComentarios")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaComentariosDataTable(ds.Tables("VistaJalsavelndaComentarios")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaComentariosIdioma")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaComentariosIdiomaDataTable(ds.Tables("VistaJalsavelndaComentariosIdioma")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaGruposComentario")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaGruposComentarioDataTable(ds.Tables("VistaJalsavelndaGruposComentario")))
            End If
            If (Not (ds.Tables("GrupoComentarios_Lineas_Idiomas")) Is Nothing) Then
                MyBase.Tables.Add(New GrupoComentarios_Lineas_IdiomasDataTable(ds.Tables("GrupoComentarios_Lineas_Idiomas")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaAlergenos")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaAlergenosDataTable(ds.Tables("VistaJalsavelndaAlergenos")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaPlatosMenuPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaPlatosMenuPerfilDataTable(ds.Tables("VistaJalsavelndaPlatosMenuPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaGruposDeMenuPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaGruposDeMenuPerfilDataTable(ds.Tables("VistaJalsavelndaGruposDeMenuPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaDepAsociadosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaDepAsociadosPerfilDataTable(ds.Tables("VistaJalsavelndaDepAsociadosPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaSuplementos")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaSuplementosDataTable(ds.Tables("VistaJalsavelndaSuplementos")))
            End If
            If (Not (ds.Tables("ProprocionesJalsavelnda")) Is Nothing) Then
                MyBase.Tables.Add(New ProprocionesJalsavelndaDataTable(ds.Tables("ProprocionesJalsavelnda")))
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
    Public ReadOnly Property VistaJalsavelndaArticulosPerfil() As VistaJalsavelndaArticulosPerfilDataTable
        Get
            Return Me.tableVistaJalsavelndaArticulosPerfil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaDepartamentosPerfil() As VistaJalsavelndaDepartamentosPerfilDataTable
        Get
            Return Me.tableVistaJalsavelndaDepartamentosPerfil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaComentarios() As VistaJalsavelndaComentariosDataTable
        Get
            Return Me.tableVistaJalsavelndaComentarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaComentariosIdioma() As VistaJalsavelndaComentariosIdiomaDataTable
        Get
            Return Me.tableVistaJalsavelndaComentariosIdioma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaGruposComentario() As VistaJalsavelndaGruposComentarioDataTable
        Get
            Return Me.tableVistaJalsavelndaGruposComentario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupoComentarios_Lineas_Idiomas() As GrupoComentarios_Lineas_IdiomasDataTable
        Get
            Return Me.tableGrupoComentarios_Lineas_Idiomas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaAlergenos() As VistaJalsavelndaAlergenosDataTable
        Get
            Return Me.tableVistaJalsavelndaAlergenos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaPlatosMenuPerfil() As VistaJalsavelndaPlatosMenuPerfilDataTable
        Get
            Return Me.tableVistaJalsavelndaPlatosMenuPerfil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaGruposDeMenuPerfil() As VistaJalsavelndaGruposDeMenuPerfilDataTable
        Get
            Return Me.tableVistaJalsavelndaGruposDeMenuPerfil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaDepAsociadosPerfil() As VistaJalsavelndaDepAsociadosPerfilDataTable
        Get
            Return Me.tableVistaJalsavelndaDepAsociadosPerfil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaSuplementos() As VistaJalsavelndaSuplementosDataTable
        Get
            Return Me.tableVistaJalsavelndaSuplementos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProprocionesJalsavelnda() As ProprocionesJalsavelndaDataTable
        Get
            Return Me.tableProprocionesJalsavelnda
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
        Dim cln As DsArticulosJalsavelnda = CType(MyBase.Clone,DsArticulosJalsavelnda)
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
            If (Not (ds.Tables("VistaJalsavelndaArticulosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaArticulosPerfilDataTable(ds.Tables("VistaJalsavelndaArticulosPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaDepartamentosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaDepartamentosPerfilDataTable(ds.Tables("VistaJalsavelndaDepartamentosPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaComentarios")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaComentariosDataTable(ds.Tables("VistaJalsavelndaComentarios")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaComentariosIdioma")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaComentariosIdiomaDataTable(ds.Tables("VistaJalsavelndaComentariosIdioma")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaGruposComentario")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaGruposComentarioDataTable(ds.Tables("VistaJalsavelndaGruposComentario")))
            End If
            If (Not (ds.Tables("GrupoComentarios_Lineas_Idiomas")) Is Nothing) Then
                MyBase.Tables.Add(New GrupoComentarios_Lineas_IdiomasDataTable(ds.Tables("GrupoComentarios_Lineas_Idiomas")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaAlergenos")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaAlergenosDataTable(ds.Tables("VistaJalsavelndaAlergenos")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaPlatosMenuPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaPlatosMenuPerfilDataTable(ds.Tables("VistaJalsavelndaPlatosMenuPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaGruposDeMenuPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaGruposDeMenuPerfilDataTable(ds.Tables("VistaJalsavelndaGruposDeMenuPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaDepAsociadosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaDepAsociadosPerfilDataTable(ds.Tables("VistaJalsavelndaDepAsociadosPerfil")))
            End If
            If (Not (ds.Tables("VistaJalsavelndaSuplementos")) Is Nothing) Then
                MyBase.Tables.Add(New VistaJalsavelndaSuplementosDataTable(ds.Tables("VistaJalsavelndaSuplementos")))
            End If
            If (Not (ds.Tables("ProprocionesJalsavelnda")) Is Nothing) Then
                MyBase.Tables.Add(New ProprocionesJalsavelndaDataTable(ds.Tables("ProprocionesJalsavelnda")))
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
        Me.tableVistaJalsavelndaArticulosPerfil = CType(MyBase.Tables("VistaJalsavelndaArticulosPerfil"),VistaJalsavelndaArticulosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaArticulosPerfil) Is Nothing) Then
                Me.tableVistaJalsavelndaArticulosPerfil.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaDepartamentosPerfil = CType(MyBase.Tables("VistaJalsavelndaDepartamentosPerfil"),VistaJalsavelndaDepartamentosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaDepartamentosPerfil) Is Nothing) Then
                Me.tableVistaJalsavelndaDepartamentosPerfil.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaComentarios = CType(MyBase.Tables("VistaJalsavelndaComentarios"),VistaJalsavelndaComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaComentarios) Is Nothing) Then
                Me.tableVistaJalsavelndaComentarios.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaComentariosIdioma = CType(MyBase.Tables("VistaJalsavelndaComentariosIdioma"),VistaJalsavelndaComentariosIdiomaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaComentariosIdioma) Is Nothing) Then
                Me.tableVistaJalsavelndaComentariosIdioma.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaGruposComentario = CType(MyBase.Tables("VistaJalsavelndaGruposComentario"),VistaJalsavelndaGruposComentarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaGruposComentario) Is Nothing) Then
                Me.tableVistaJalsavelndaGruposComentario.InitVars
            End If
        End If
        Me.tableGrupoComentarios_Lineas_Idiomas = CType(MyBase.Tables("GrupoComentarios_Lineas_Idiomas"),GrupoComentarios_Lineas_IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrupoComentarios_Lineas_Idiomas) Is Nothing) Then
                Me.tableGrupoComentarios_Lineas_Idiomas.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaAlergenos = CType(MyBase.Tables("VistaJalsavelndaAlergenos"),VistaJalsavelndaAlergenosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaAlergenos) Is Nothing) Then
                Me.tableVistaJalsavelndaAlergenos.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaPlatosMenuPerfil = CType(MyBase.Tables("VistaJalsavelndaPlatosMenuPerfil"),VistaJalsavelndaPlatosMenuPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaPlatosMenuPerfil) Is Nothing) Then
                Me.tableVistaJalsavelndaPlatosMenuPerfil.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaGruposDeMenuPerfil = CType(MyBase.Tables("VistaJalsavelndaGruposDeMenuPerfil"),VistaJalsavelndaGruposDeMenuPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaGruposDeMenuPerfil) Is Nothing) Then
                Me.tableVistaJalsavelndaGruposDeMenuPerfil.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaDepAsociadosPerfil = CType(MyBase.Tables("VistaJalsavelndaDepAsociadosPerfil"),VistaJalsavelndaDepAsociadosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaDepAsociadosPerfil) Is Nothing) Then
                Me.tableVistaJalsavelndaDepAsociadosPerfil.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaSuplementos = CType(MyBase.Tables("VistaJalsavelndaSuplementos"),VistaJalsavelndaSuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaSuplementos) Is Nothing) Then
                Me.tableVistaJalsavelndaSuplementos.InitVars
            End If
        End If
        Me.tableProprocionesJalsavelnda = CType(MyBase.Tables("ProprocionesJalsavelnda"),ProprocionesJalsavelndaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProprocionesJalsavelnda) Is Nothing) Then
                Me.tableProprocionesJalsavelnda.InitVars
            End If
        End If
        Me.relationVistaJalsavelndaDepartamentosPerfil_VistaJalsavelndaArticulosPerfil = Me.Relations("VistaJalsavelndaDepartamentosPerfil_VistaJalsavelndaArticulosPerfil")
        Me.relationVistaJalsavelndaArticulosPerfil_VistaJalsavelndaGruposComentario = Me.Relations("VistaJalsavelndaArticulosPerfil_VistaJalsavelndaGruposComentario")
        Me.relationVistaJalsavelndaGruposComentario_VistaJalsavelndaComentarios = Me.Relations("VistaJalsavelndaGruposComentario_VistaJalsavelndaComentarios")
        Me.relationVistaJalsavelndaComentarios_VistaJalsavelndaComentariosIdioma = Me.Relations("VistaJalsavelndaComentarios_VistaJalsavelndaComentariosIdioma")
        Me.relationVistaJalsavelndaGruposComentario_GrupoComentarios_Lineas_Idiomas = Me.Relations("VistaJalsavelndaGruposComentario_GrupoComentarios_Lineas_Idiomas")
        Me.relationVistaJalsavelndaArticulosPerfil_VistaJalsavelndaGruposDeMenuPerfil = Me.Relations("VistaJalsavelndaArticulosPerfil_VistaJalsavelndaGruposDeMenuPerfil")
        Me.relationVistaJalsavelndaGruposDeMenuPerfil_VistaJalsavelndaPlatosMenuPerfil = Me.Relations("VistaJalsavelndaGruposDeMenuPerfil_VistaJalsavelndaPlatosMenuPerfil")
        Me.relationVistaJalsavelndaDepartamentosPerfil_VistaJalsavelndaDepAsociadosPerfil = Me.Relations("VistaJalsavelndaDepartamentosPerfil_VistaJalsavelndaDepAsociadosPerfil")
        Me.relationVistaJalsavelndaDepAsociadosPerfil_VistaJalsavelndaArticulosPerfil = Me.Relations("VistaJalsavelndaDepAsociadosPerfil_VistaJalsavelndaArticulosPerfil")
    End Sub
    
End Class
