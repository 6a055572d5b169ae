Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsFacturasGestion"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Private tableFacturasVenta_Lineas As FacturasVenta_LineasDataTable
    
    Private tableFacturasVenta_Cabecera As FacturasVenta_CabeceraDataTable
    
    Private tableFacturasVenta_Vto As FacturasVenta_VtoDataTable
    
    Private tableFacturasVentaLineasDetalle As FacturasVentaLineasDetalleDataTable
    
    Private tableFacturasVentaImpresionAux As FacturasVentaImpresionAuxDataTable
    
    Private tableVistaRemesas As VistaRemesasDataTable
    
    Private tableVistaLineasFactura As VistaLineasFacturaDataTable
    
    Private tableVistaSubLineasFactura As VistaSubLineasFacturaDataTable
    
    Private tableVistaSeleccionManualVto As VistaSeleccionManualVtoDataTable
    
    Private tableVistaRemesasSEPA As VistaRemesasSEPADataTable
    
    Private tableVistaSeleccionManualVto_SEPA As VistaSeleccionManualVto_SEPADataTable
    
    Private tableVistaResumenFacturasPorFecha As VistaResumenFacturasPorFechaDataTable
    
    Private tableFacturasVentaVencimientosImpresionAux As FacturasVentaVencimientosImpresionAuxDataTable
    
    Private tableFacturasVentaNSeriesImpresionAux As FacturasVentaNSeriesImpresionAuxDataTable
    
    Private tableAlbaranesVentaSublineasTyCImpresionAux As AlbaranesVentaSublineasTyCImpresionAuxDataTable
    
    Private relationFK_FacturasVenta_Lineas_FacturasVenta_Cabecera As Global.System.Data.DataRelation
    
    Private relationFK_FacturasVenta_Vto_FacturasVenta_Cabecera As Global.System.Data.DataRelation
    
    Private relationFacturasVenta_Lineas_VistaLineasFactura As Global.System.Data.DataRelation
    
    Private relationVistaLineasFactura_VistaSubLineasFactura As Global.System.Data.DataRelation
    
    Private relationFacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux As Global.System.Data.DataRelation
    
    Private relationFacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux As Global.System.Data.DataRelation
    
    Private relationFacturasVenta_Lineas_FacturasVentaLineasDetalle As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("FacturasVenta_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVenta_LineasDataTable(ds.Tables("FacturasVenta_Lineas")))
            End If
            If (Not (ds.Tables("FacturasVenta_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVenta_CabeceraDataTable(ds.Tables("FacturasVenta_Cabecera")))
            End If
            If (Not (ds.Tables("FacturasVenta_Vto")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVenta_VtoDataTable(ds.Tables("FacturasVenta_Vto")))
            End If
            If (Not (ds.Tables("FacturasVentaLineasDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaLineasDetalleDataTable(ds.Tables("FacturasVentaLineasDetalle")))
            End If
            If (Not (ds.Tables("FacturasVentaImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaImpresionAuxDataTable(ds.Tables("FacturasVentaImpresionAux")))
            End If
            If (Not (ds.Tables("VistaRemesas")) Is Nothing) Then
                MyBase.Tables.Add(New VistaRemesasDataTable(ds.Tables("VistaRemesas")))
            End If
            If (Not (ds.Tables("VistaLineasFactura")) Is Nothing) Then
                MyBase.Tables.Add(New VistaLineasFacturaDataTable(ds.Tables("VistaLineasFactura")))
            End If
            If (Not (ds.Tables("VistaSubLineasFactura")) Is Nothing) Then
                MyBase.Tables.Add(New VistaSubLineasFacturaDataTable(ds.Tables("VistaSubLineasFactura")))
            End If
            If (Not (ds.Tables("VistaSeleccionManualVto")) Is Nothing) Then
                MyBase.Tables.Add(New VistaSeleccionManualVtoDataTable(ds.Tables("VistaSeleccionManualVto")))
            End If
            If (Not (ds.Tables("VistaRemesasSEPA")) Is Nothing) Then
                MyBase.Tables.Add(New VistaRemesasSEPADataTable(ds.Tables("VistaRemesasSEPA")))
            End If
            If (Not (ds.Tables("VistaSeleccionManualVto_SEPA")) Is Nothing) Then
                MyBase.Tables.Add(New VistaSeleccionManualVto_SEPADataTable(ds.Tables("VistaSeleccionManualVto_SEPA")))
            End If
            If (Not (ds.Tables("VistaResumenFacturasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New VistaResumenFacturasPorFechaDataTable(ds.Tables("VistaResumenFacturasPorFecha")))
            End If
            If (Not (ds.Tables("FacturasVentaVencimientosImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaVencimientosImpresionAuxDataTable(ds.Tables("FacturasVentaVencimientosImpresionAux")))
            End If
            If (Not (ds.Tables("FacturasVentaNSeriesImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaNSeriesImpresionAuxDataTable(ds.Tables("FacturasVentaNSeriesImpresionAux")))
            End If
            If (Not (ds.Tables("AlbaranesVentaSublineasTyCImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New AlbaranesVentaSublineasTyCImpresionAuxDataTable(ds.Tables("AlbaranesVentaSublineasTyCImpresionAux")))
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
    Public ReadOnly Property FacturasVenta_Lineas() As FacturasVenta_LineasDataTable
        Get
            Return Me.tableFacturasVenta_Lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasVenta_Cabecera() As FacturasVenta_CabeceraDataTable
        Get
            Return Me.tableFacturasVenta_Cabecera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasVenta_Vto() As FacturasVenta_VtoDataTable
        Get
            Return Me.tableFacturasVenta_Vto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasVentaLineasDetalle() As FacturasVentaLineasDetalleDataTable
        Get
            Return Me.tableFacturasVentaLineasDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasVentaImpresionAux() As FacturasVentaImpresionAuxDataTable
        Get
            Return Me.tableFacturasVentaImpresionAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaRemesas() As VistaRemesasDataTable
        Get
            Return Me.tableVistaRemesas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaLineasFactura() As VistaLineasFacturaDataTable
        Get
            Return Me.tableVistaLineasFactura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaSubLineasFactura() As VistaSubLineasFacturaDataTable
        Get
            Return Me.tableVistaSubLineasFactura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaSeleccionManualVto() As VistaSeleccionManualVtoDataTable
        Get
            Return Me.tableVistaSeleccionManualVto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaRemesasSEPA() As VistaRemesasSEPADataTable
        Get
            Return Me.tableVistaRemesasSEPA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaSeleccionManualVto_SEPA() As VistaSeleccionManualVto_SEPADataTable
        Get
            Return Me.tableVistaSeleccionManualVto_SEPA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaResumenFacturasPorFecha() As VistaResumenFacturasPorFechaDataTable
        Get
            Return Me.tableVistaResumenFacturasPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasVentaVencimientosImpresionAux() As FacturasVentaVencimientosImpresionAuxDataTable
        Get
            Return Me.tableFacturasVentaVencimientosImpresionAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasVentaNSeriesImpresionAux() As FacturasVentaNSeriesImpresionAuxDataTable
        Get
            Return Me.tableFacturasVentaNSeriesImpresionAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesVentaSublineasTyCImpresionAux() As AlbaranesVentaSublineasTyCImpresionAuxDataTable
        Get
            Return Me.tableAlbaranesVentaSublineasTyCImpresionAux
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
        Dim cln As DsFacturasGestion = CType(MyBase.Clone,DsFacturasGestion)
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
            If (Not (ds.Tables("FacturasVenta_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVenta_LineasDataTable(ds.Tables("FacturasVenta_Lineas")))
            End If
            If (Not (ds.Tables("FacturasVenta_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVenta_CabeceraDataTable(ds.Tables("FacturasVenta_Cabecera")))
            End If
            If (Not (ds.Tables("FacturasVenta_Vto")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVenta_VtoDataTable(ds.Tables("FacturasVenta_Vto")))
            End If
            If (Not (ds.Tables("FacturasVentaLineasDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaLineasDetalleDataTable(ds.Tables("FacturasVentaLineasDetalle")))
            End If
            If (Not (ds.Tables("FacturasVentaImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaImpresionAuxDataTable(ds.Tables("FacturasVentaImpresionAux")))
            End If
            If (Not (ds.Tables("VistaRemesas")) Is Nothing) Then
                MyBase.Tables.Add(New VistaRemesasDataTable(ds.Tables("VistaRemesas")))
            End If
            If (Not (ds.Tables("VistaLineasFactura")) Is Nothing) Then
                MyBase.Tables.Add(New VistaLineasFacturaDataTable(ds.Tables("VistaLineasFactura")))
            End If
            If (Not (ds.Tables("VistaSubLineasFactura")) Is Nothing) Then
                MyBase.Tables.Add(New VistaSubLineasFacturaDataTable(ds.Tables("VistaSubLineasFactura")))
            End If
            If (Not (ds.Tables("VistaSeleccionManualVto")) Is Nothing) Then
                MyBase.Tables.Add(New VistaSeleccionManualVtoDataTable(ds.Tables("VistaSeleccionManualVto")))
            End If
            If (Not (ds.Tables("VistaRemesasSEPA")) Is Nothing) Then
                MyBase.Tables.Add(New VistaRemesasSEPADataTable(ds.Tables("VistaRemesasSEPA")))
            End If
            If (Not (ds.Tables("VistaSeleccionManualVto_SEPA")) Is Nothing) Then
                MyBase.Tables.Add(New VistaSeleccionManualVto_SEPADataTable(ds.Tables("VistaSeleccionManualVto_SEPA")))
            End If
            If (Not (ds.Tables("VistaResumenFacturasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New VistaResumenFacturasPorFechaDataTable(ds.Tables("VistaResumenFacturasPorFecha")))
            End If
            If (Not (ds.Tables("FacturasVentaVencimientosImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaVencimientosImpresionAuxDataTable(ds.Tables("FacturasVentaVencimientosImpresionAux")))
            End If
            If (Not (ds.Tables("FacturasVentaNSeriesImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasVentaNSeriesImpresionAuxDataTable(ds.Tables("FacturasVentaNSeriesImpresionAux")))
            End If
            If (Not (ds.Tables("AlbaranesVentaSublineasTyCImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New AlbaranesVentaSublineasTyCImpresionAuxDataTable(ds.Tables("AlbaranesVentaSublineasTyCImpresionAux")))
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
        Me.tableFacturasVenta_Lineas = CType(MyBase.Tables("FacturasVenta_Lineas"),FacturasVenta_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVenta_Lineas) Is Nothing) Then
                Me.tableFacturasVenta_Lineas.InitVars
            End If
        End If
        Me.tableFacturasVenta_Cabecera = CType(MyBase.Tables("FacturasVenta_Cabecera"),FacturasVenta_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVenta_Cabecera) Is Nothing) Then
                Me.tableFacturasVenta_Cabecera.InitVars
            End If
        End If
        Me.tableFacturasVenta_Vto = CType(MyBase.Tables("FacturasVenta_Vto"),FacturasVenta_VtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVenta_Vto) Is Nothing) Then
                Me.tableFacturasVenta_Vto.InitVars
            End If
        End If
        Me.tableFacturasVentaLineasDetalle = CType(MyBase.Tables("FacturasVentaLineasDetalle"),FacturasVentaLineasDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVentaLineasDetalle) Is Nothing) Then
                Me.tableFacturasVentaLineasDetalle.InitVars
            End If
        End If
        Me.tableFacturasVentaImpresionAux = CType(MyBase.Tables("FacturasVentaImpresionAux"),FacturasVentaImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVentaImpresionAux) Is Nothing) Then
                Me.tableFacturasVentaImpresionAux.InitVars
            End If
        End If
        Me.tableVistaRemesas = CType(MyBase.Tables("VistaRemesas"),VistaRemesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaRemesas) Is Nothing) Then
                Me.tableVistaRemesas.InitVars
            End If
        End If
        Me.tableVistaLineasFactura = CType(MyBase.Tables("VistaLineasFactura"),VistaLineasFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaLineasFactura) Is Nothing) Then
                Me.tableVistaLineasFactura.InitVars
            End If
        End If
        Me.tableVistaSubLineasFactura = CType(MyBase.Tables("VistaSubLineasFactura"),VistaSubLineasFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaSubLineasFactura) Is Nothing) Then
                Me.tableVistaSubLineasFactura.InitVars
            End If
        End If
        Me.tableVistaSeleccionManualVto = CType(MyBase.Tables("VistaSeleccionManualVto"),VistaSeleccionManualVtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaSeleccionManualVto) Is Nothing) Then
                Me.tableVistaSeleccionManualVto.InitVars
            End If
        End If
        Me.tableVistaRemesasSEPA = CType(MyBase.Tables("VistaRemesasSEPA"),VistaRemesasSEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaRemesasSEPA) Is Nothing) Then
                Me.tableVistaRemesasSEPA.InitVars
            End If
        End If
        Me.tableVistaSeleccionManualVto_SEPA = CType(MyBase.Tables("VistaSeleccionManualVto_SEPA"),VistaSeleccionManualVto_SEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaSeleccionManualVto_SEPA) Is Nothing) Then
                Me.tableVistaSeleccionManualVto_SEPA.InitVars
            End If
        End If
        Me.tableVistaResumenFacturasPorFecha = CType(MyBase.Tables("VistaResumenFacturasPorFecha"),VistaResumenFacturasPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaResumenFacturasPorFecha) Is Nothing) Then
                Me.tableVistaResumenFacturasPorFecha.InitVars
            End If
        End If
        Me.tableFacturasVentaVencimientosImpresionAux = CType(MyBase.Tables("FacturasVentaVencimientosImpresionAux"),FacturasVentaVencimientosImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVentaVencimientosImpresionAux) Is Nothing) Then
                Me.tableFacturasVentaVencimientosImpresionAux.InitVars
            End If
        End If
        Me.tableFacturasVentaNSeriesImpresionAux = CType(MyBase.Tables("FacturasVentaNSeriesImpresionAux"),FacturasVentaNSeriesImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasVentaNSeriesImpresionAux) Is Nothing) Then
                Me.tableFacturasVentaNSeriesImpresionAux.InitVars
            End If
        End If
        Me.tableAlbaranesVentaSublineasTyCImpresionAux = CType(MyBase.Tables("AlbaranesVentaSublineasTyCImpresionAux"),AlbaranesVentaSublineasTyCImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesVentaSublineasTyCImpresionAux) Is Nothing) Then
                Me.tableAlbaranesVentaSublineasTyCImpresionAux.InitVars
            End If
        End If
        Me.relationFK_FacturasVenta_Lineas_FacturasVenta_Cabecera = Me.Relations("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera")
        Me.relationFK_FacturasVenta_Vto_FacturasVenta_Cabecera = Me.Relations("FK_FacturasVenta_Vto_FacturasVenta_Cabecera")
        Me.relationFacturasVenta_Lineas_VistaLineasFactura = Me.Relations("FacturasVenta_Lineas_VistaLineasFactura")
        Me.relationVistaLineasFactura_VistaSubLineasFactura = Me.Relations("VistaLineasFactura_VistaSubLineasFactura")
        Me.relationFacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux = Me.Relations("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux")
        Me.relationFacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux = Me.Relations("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux")
        Me.relationFacturasVenta_Lineas_FacturasVentaLineasDetalle = Me.Relations("FacturasVenta_Lineas_FacturasVentaLineasDetalle")
    End Sub
    
End Class
