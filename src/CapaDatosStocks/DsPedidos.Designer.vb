Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsPedidos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsPedidos
    Inherits Global.System.Data.DataSet
    
    Private tablePedidos_Cabecera As Pedidos_CabeceraDataTable
    
    Private tablePedidoCompraImpresionAux As PedidoCompraImpresionAuxDataTable
    
    Private tablePedidos_Sublineas_TyC As Pedidos_Sublineas_TyCDataTable
    
    Private tableTYCPedidoLinImpresionAux As TYCPedidoLinImpresionAuxDataTable
    
    Private tablePedidos_Lineas As Pedidos_LineasDataTable
    
    Private tablePedidoCompraAlternativosImpresion As PedidoCompraAlternativosImpresionDataTable
    
    Private tablePedidosCSublineasTyCImpresionAux As PedidosCSublineasTyCImpresionAuxDataTable
    
    Private relationFK_Pedidos_Sublineas_TyC_Pedidos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Pedidos_Lineas_Pedidos_Cabecera As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Pedidos_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_CabeceraDataTable(ds.Tables("Pedidos_Cabecera")))
            End If
            If (Not (ds.Tables("PedidoCompraImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New PedidoCompraImpresionAuxDataTable(ds.Tables("PedidoCompraImpresionAux")))
            End If
            If (Not (ds.Tables("Pedidos_Sublineas_TyC")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_Sublineas_TyCDataTable(ds.Tables("Pedidos_Sublineas_TyC")))
            End If
            If (Not (ds.Tables("TYCPedidoLinImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New TYCPedidoLinImpresionAuxDataTable(ds.Tables("TYCPedidoLinImpresionAux")))
            End If
            If (Not (ds.Tables("Pedidos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_LineasDataTable(ds.Tables("Pedidos_Lineas")))
            End If
            If (Not (ds.Tables("PedidoCompraAlternativosImpresion")) Is Nothing) Then
                MyBase.Tables.Add(New PedidoCompraAlternativosImpresionDataTable(ds.Tables("PedidoCompraAlternativosImpresion")))
            End If
            If (Not (ds.Tables("PedidosCSublineasTyCImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New PedidosCSublineasTyCImpresionAuxDataTable(ds.Tables("PedidosCSublineasTyCImpresionAux")))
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
    Public ReadOnly Property Pedidos_Cabecera() As Pedidos_CabeceraDataTable
        Get
            Return Me.tablePedidos_Cabecera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidoCompraImpresionAux() As PedidoCompraImpresionAuxDataTable
        Get
            Return Me.tablePedidoCompraImpresionAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pedidos_Sublineas_TyC() As Pedidos_Sublineas_TyCDataTable
        Get
            Return Me.tablePedidos_Sublineas_TyC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TYCPedidoLinImpresionAux() As TYCPedidoLinImpresionAuxDataTable
        Get
            Return Me.tableTYCPedidoLinImpresionAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pedidos_Lineas() As Pedidos_LineasDataTable
        Get
            Return Me.tablePedidos_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidoCompraAlternativosImpresion() As PedidoCompraAlternativosImpresionDataTable
        Get
            Return Me.tablePedidoCompraAlternativosImpresion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosCSublineasTyCImpresionAux() As PedidosCSublineasTyCImpresionAuxDataTable
        Get
            Return Me.tablePedidosCSublineasTyCImpresionAux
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
        Dim cln As DsPedidos = CType(MyBase.Clone,DsPedidos)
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
            If (Not (ds.Tables("Pedidos_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_CabeceraDataTable(ds.Tables("Pedidos_Cabecera")))
            End If
            If (Not (ds.Tables("PedidoCompraImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New PedidoCompraImpresionAuxDataTable(ds.Tables("PedidoCompraImpresionAux")))
            End If
            If (Not (ds.Tables("Pedidos_Sublineas_TyC")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_Sublineas_TyCDataTable(ds.Tables("Pedidos_Sublineas_TyC")))
            End If
            If (Not (ds.Tables("TYCPedidoLinImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New TYCPedidoLinImpresionAuxDataTable(ds.Tables("TYCPedidoLinImpresionAux")))
            End If
            If (Not (ds.Tables("Pedidos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_LineasDataTable(ds.Tables("Pedidos_Lineas")))
            End If
            If (Not (ds.Tables("PedidoCompraAlternativosImpresion")) Is Nothing) Then
                MyBase.Tables.Add(New PedidoCompraAlternativosImpresionDataTable(ds.Tables("PedidoCompraAlternativosImpresion")))
            End If
            If (Not (ds.Tables("PedidosCSublineasTyCImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New PedidosCSublineasTyCImpresionAuxDataTable(ds.Tables("PedidosCSublineasTyCImpresionAux")))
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
        MyBase.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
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
        Me.tablePedidos_Cabecera = CType(MyBase.Tables("Pedidos_Cabecera"),Pedidos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidos_Cabecera) Is Nothing) Then
                Me.tablePedidos_Cabecera.InitVars
            End If
        End If
        Me.tablePedidoCompraImpresionAux = CType(MyBase.Tables("PedidoCompraImpresionAux"),PedidoCompraImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidoCompraImpresionAux) Is Nothing) Then
                Me.tablePedidoCompraImpresionAux.InitVars
            End If
        End If
        Me.tablePedidos_Sublineas_TyC = CType(MyBase.Tables("Pedidos_Sublineas_TyC"),Pedidos_Sublineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidos_Sublineas_TyC) Is Nothing) Then
                Me.tablePedidos_Sublineas_TyC.InitVars
            End If
        End If
        Me.tableTYCPedidoLinImpresionAux = CType(MyBase.Tables("TYCPedidoLinImpresionAux"),TYCPedidoLinImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTYCPedidoLinImpresionAux) Is Nothing) Then
                Me.tableTYCPedidoLinImpresionAux.InitVars
            End If
        End If
        Me.tablePedidos_Lineas = CType(MyBase.Tables("Pedidos_Lineas"),Pedidos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidos_Lineas) Is Nothing) Then
                Me.tablePedidos_Lineas.InitVars
            End If
        End If
        Me.tablePedidoCompraAlternativosImpresion = CType(MyBase.Tables("PedidoCompraAlternativosImpresion"),PedidoCompraAlternativosImpresionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidoCompraAlternativosImpresion) Is Nothing) Then
                Me.tablePedidoCompraAlternativosImpresion.InitVars
            End If
        End If
        Me.tablePedidosCSublineasTyCImpresionAux = CType(MyBase.Tables("PedidosCSublineasTyCImpresionAux"),PedidosCSublineasTyCImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidosCSublineasTyCImpresionAux) Is Nothing) Then
                Me.tablePedidosCSublineasTyCImpresionAux.InitVars
            End If
        End If
        Me.relationFK_Pedidos_Sublineas_TyC_Pedidos_Lineas = Me.Relations("FK_Pedidos_Sublineas_TyC_Pedidos_Lineas")
        Me.relationFK_Pedidos_Lineas_Pedidos_Cabecera = Me.Relations("FK_Pedidos_Lineas_Pedidos_Cabecera")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsPedidos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPedidos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePedidos_Cabecera = New Pedidos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePedidos_Cabecera)
        Me.tablePedidoCompraImpresionAux = New PedidoCompraImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tablePedidoCompraImpresionAux)
        Me.tablePedidos_Sublineas_TyC = New Pedidos_Sublineas_TyCDataTable()
        MyBase.Tables.Add(Me.tablePedidos_Sublineas_TyC)
        Me.tableTYCPedidoLinImpresionAux = New TYCPedidoLinImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableTYCPedidoLinImpresionAux)
        Me.tablePedidos_Lineas = New Pedidos_LineasDataTable()
        MyBase.Tables.Add(Me.tablePedidos_Lineas)
        Me.tablePedidoCompraAlternativosImpresion = New PedidoCompraAlternativosImpresionDataTable()
        MyBase.Tables.Add(Me.tablePedidoCompraAlternativosImpresion)
        Me.tablePedidosCSublineasTyCImpresionAux = New PedidosCSublineasTyCImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tablePedidosCSublineasTyCImpresionAux)
        Me.relationFK_Pedidos_Sublineas_TyC_Pedidos_Lineas = New Global.System.Data.DataRelation("FK_Pedidos_Sublineas_TyC_Pedidos_Lineas", New Global.System.Data.DataColumn() {Me.tablePedidos_Lineas.Serie_PedidoColumn, Me.tablePedidos_Lineas.Cod_PedidoColumn, Me.tablePedidos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tablePedidos_Sublineas_TyC.Serie_PedidoColumn, Me.tablePedidos_Sublineas_TyC.Cod_PedidoColumn, Me.tablePedidos_Sublineas_TyC.LineaColumn}, false)
        Me.Relations.Add(Me.relationFK_Pedidos_Sublineas_TyC_Pedidos_Lineas)
        Me.relationFK_Pedidos_Lineas_Pedidos_Cabecera = New Global.System.Data.DataRelation("FK_Pedidos_Lineas_Pedidos_Cabecera", New Global.System.Data.DataColumn() {Me.tablePedidos_Cabecera.Serie_PedidoColumn, Me.tablePedidos_Cabecera.Cod_PedidoColumn}, New Global.System.Data.DataColumn() {Me.tablePedidos_Lineas.Serie_PedidoColumn, Me.tablePedidos_Lineas.Cod_PedidoColumn}, false)
        Me.Relations.Add(Me.relationFK_Pedidos_Lineas_Pedidos_Cabecera)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePedidos_Cabecera() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePedidoCompraImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePedidos_Sublineas_TyC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTYCPedidoLinImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePedidos_Lineas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePedidoCompraAlternativosImpresion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePedidosCSublineasTyCImpresionAux() As Boolean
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
        Dim ds As DsPedidos = New DsPedidos()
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
    Partial Public Class Pedidos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pedidos_CabeceraRow)
        
        Private columnSerie_Pedido As Global.System.Data.DataColumn
        
        Private columnCod_Pedido As Global.System.Data.DataColumn
        
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        
        Private columnFecha_Pedido As Global.System.Data.DataColumn
        
        Private columnFecha_Entrega As Global.System.Data.DataColumn
        
        Private columnCod_Pedido_Proveedor As Global.System.Data.DataColumn
        
        Private columnServido As Global.System.Data.DataColumn
        
        Private columnPlazo_Entrega As Global.System.Data.DataColumn
        
        Private columnLugar_Entrega As Global.System.Data.DataColumn
        
        Private columnSolicitado_Por As Global.System.Data.DataColumn
        
        Private columnA_la_atencion_de As Global.System.Data.DataColumn
        
        Private columnCod_IVA_1 As Global.System.Data.DataColumn
        
        Private columnPor_IVA_1 As Global.System.Data.DataColumn
        
        Private columnPor_RE_1 As Global.System.Data.DataColumn
        
        Private columnTotal_Base_1 As Global.System.Data.DataColumn
        
        Private columnTotal_IVA_1 As Global.System.Data.DataColumn
        
        Private columnTotal_RE_1 As Global.System.Data.DataColumn
        
        Private columnCod_IVA_2 As Global.System.Data.DataColumn
        
        Private columnPor_IVA_2 As Global.System.Data.DataColumn
        
        Private columnPor_RE_2 As Global.System.Data.DataColumn
        
        Private columnTotal_Base_2 As Global.System.Data.DataColumn
        
        Private columnTotal_IVA_2 As Global.System.Data.DataColumn
        
        Private columnTotal_RE_2 As Global.System.Data.DataColumn
        
        Private columnCod_IVA_3 As Global.System.Data.DataColumn
        
        Private columnPor_IVA_3 As Global.System.Data.DataColumn
        
        Private columnPor_RE_3 As Global.System.Data.DataColumn
        
        Private columnTotal_Base_3 As Global.System.Data.DataColumn
        
        Private columnTotal_IVA_3 As Global.System.Data.DataColumn
        
        Private columnTotal_RE_3 As Global.System.Data.DataColumn
        
        Private columnCod_IVA_4 As Global.System.Data.DataColumn
        
        Private columnPor_IVA_4 As Global.System.Data.DataColumn
        
        Private columnPor_RE_4 As Global.System.Data.DataColumn
        
        Private columnTotal_Base_4 As Global.System.Data.DataColumn
        
        Private columnTotal_IVA_4 As Global.System.Data.DataColumn
        
        Private columnTotal_RE_4 As Global.System.Data.DataColumn
        
        Private columnCod_IVA_5 As Global.System.Data.DataColumn
        
        Private columnPor_IVA_5 As Global.System.Data.DataColumn
        
        Private columnPor_RE_5 As Global.System.Data.DataColumn
        
        Private columnTotal_Base_5 As Global.System.Data.DataColumn
        
        Private columnTotal_IVA_5 As Global.System.Data.DataColumn
        
        Private columnTotal_RE_5 As Global.System.Data.DataColumn
        
        Private columnTotal_Base As Global.System.Data.DataColumn
        
        Private columnTotal_IVA As Global.System.Data.DataColumn
        
        Private columnTotal_RE As Global.System.Data.DataColumn
        
        Private columnTotal_Pedido As Global.System.Data.DataColumn
        
        Private columnTotal_Servido As Global.System.Data.DataColumn
        
        Private columnTotal_Pendiente As Global.System.Data.DataColumn
        
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        
        Private columnFecha_Trasp_Comunic As Global.System.Data.DataColumn
        
        Private columnTiene_RE As Global.System.Data.DataColumn
        
        Private columnPedido_Validado As Global.System.Data.DataColumn
        
        Public Event Pedidos_CabeceraRowChanging As Pedidos_CabeceraRowChangeEventHandler
        
        Public Event Pedidos_CabeceraRowChanged As Pedidos_CabeceraRowChangeEventHandler
        
        Public Event Pedidos_CabeceraRowDeleting As Pedidos_CabeceraRowChangeEventHandler
        
        Public Event Pedidos_CabeceraRowDeleted As Pedidos_CabeceraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pedidos_Cabecera"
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
        
    End Class
    
End Class
