Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsCamareros"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsCamareros
    Inherits Global.System.Data.DataSet
    
    Private tableCamareros As CamarerosDataTable
    
    Private tableCamareros_AccesoInformes As Camareros_AccesoInformesDataTable
    
    Private tableCamareros_ExtrasControlPresencia As Camareros_ExtrasControlPresenciaDataTable
    
    Private tableStaffReviews As StaffReviewsDataTable
    
    Private relationFK_Camareros_AccesoInformes_Camareros As Global.System.Data.DataRelation
    
    Private relationFK_Camareros_ExtrasControlPresencia_Camareros As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Camareros")) Is Nothing) Then
                MyBase.Tables.Add(New CamarerosDataTable(ds.Tables("Camareros")))
            End If
            If (Not (ds.Tables("Camareros_AccesoInformes")) Is Nothing) Then
                MyBase.Tables.Add(New Camareros_AccesoInformesDataTable(ds.Tables("Camareros_AccesoInformes")))
            End If
            If (Not (ds.Tables("Camareros_ExtrasControlPresencia")) Is Nothing) Then
                MyBase.Tables.Add(New Camareros_ExtrasControlPresenciaDataTable(ds.Tables("Camareros_ExtrasControlPresencia")))
            End If
            If (Not (ds.Tables("StaffReviews")) Is Nothing) Then
                MyBase.Tables.Add(New StaffReviewsDataTable(ds.Tables("StaffReviews")))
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
    Public ReadOnly Property Camareros() As CamarerosDataTable
        Get
            Return Me.tableCamareros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Camareros_AccesoInformes() As Camareros_AccesoInformesDataTable
        Get
            Return Me.tableCamareros_AccesoInformes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Camareros_ExtrasControlPresencia() As Camareros_ExtrasControlPresenciaDataTable
        Get
            Return Me.tableCamareros_ExtrasControlPresencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StaffReviews() As StaffReviewsDataTable
        Get
            Return Me.tableStaffReviews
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
        Dim cln As DsCamareros = CType(MyBase.Clone,DsCamareros)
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
            If (Not (ds.Tables("Camareros")) Is Nothing) Then
                MyBase.Tables.Add(New CamarerosDataTable(ds.Tables("Camareros")))
            End If
            If (Not (ds.Tables("Camareros_AccesoInformes")) Is Nothing) Then
                MyBase.Tables.Add(New Camareros_AccesoInformesDataTable(ds.Tables("Camareros_AccesoInformes")))
            End If
            If (Not (ds.Tables("Camareros_ExtrasControlPresencia")) Is Nothing) Then
                MyBase.Tables.Add(New Camareros_ExtrasControlPresenciaDataTable(ds.Tables("Camareros_ExtrasControlPresencia")))
            End If
            If (Not (ds.Tables("StaffReviews")) Is Nothing) Then
                MyBase.Tables.Add(New StaffReviewsDataTable(ds.Tables("StaffReviews")))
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
        Me.tableCamareros = CType(MyBase.Tables("Camareros"),CamarerosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCamareros) Is Nothing) Then
                Me.tableCamareros.InitVars
            End If
        End If
        Me.tableCamareros_AccesoInformes = CType(MyBase.Tables("Camareros_AccesoInformes"),Camareros_AccesoInformesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCamareros_AccesoInformes) Is Nothing) Then
                Me.tableCamareros_AccesoInformes.InitVars
            End If
        End If
        Me.tableCamareros_ExtrasControlPresencia = CType(MyBase.Tables("Camareros_ExtrasControlPresencia"),Camareros_ExtrasControlPresenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCamareros_ExtrasControlPresencia) Is Nothing) Then
                Me.tableCamareros_ExtrasControlPresencia.InitVars
            End If
        End If
        Me.tableStaffReviews = CType(MyBase.Tables("StaffReviews"),StaffReviewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStaffReviews) Is Nothing) Then
                Me.tableStaffReviews.InitVars
            End If
        End If
        Me.relationFK_Camareros_AccesoInformes_Camareros = Me.Relations("FK_Camareros_AccesoInformes_Camareros")
        Me.relationFK_Camareros_ExtrasControlPresencia_Camareros = Me.Relations("FK_Camareros_ExtrasControlPresencia_Camareros")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsCamareros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCamareros.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCamareros = New CamarerosDataTable()
        MyBase.Tables.Add(Me.tableCamareros)
        Me.tableCamareros_AccesoInformes = New Camareros_AccesoInformesDataTable()
        MyBase.Tables.Add(Me.tableCamareros_AccesoInformes)
        Me.tableCamareros_ExtrasControlPresencia = New Camareros_ExtrasControlPresenciaDataTable()
        MyBase.Tables.Add(Me.tableCamareros_ExtrasControlPresencia)
        Me.tableStaffReviews = New StaffReviewsDataTable()
        MyBase.Tables.Add(Me.tableStaffReviews)
        Me.relationFK_Camareros_AccesoInformes_Camareros = New Global.System.Data.DataRelation("FK_Camareros_AccesoInformes_Camareros", New Global.System.Data.DataColumn() {Me.tableCamareros.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCamareros_AccesoInformes.CamareroColumn}, false)
        Me.Relations.Add(Me.relationFK_Camareros_AccesoInformes_Camareros)
        Me.relationFK_Camareros_ExtrasControlPresencia_Camareros = New Global.System.Data.DataRelation("FK_Camareros_ExtrasControlPresencia_Camareros", New Global.System.Data.DataColumn() {Me.tableCamareros.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCamareros_ExtrasControlPresencia.CamareroColumn}, false)
        Me.Relations.Add(Me.relationFK_Camareros_ExtrasControlPresencia_Camareros)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCamareros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCamareros_AccesoInformes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCamareros_ExtrasControlPresencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStaffReviews() As Boolean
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
        Dim ds As DsCamareros = New DsCamareros()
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
    Partial Public Class CamarerosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CamarerosRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnNif As Global.System.Data.DataColumn
        
        Private columnTel_Fijo As Global.System.Data.DataColumn
        
        Private columnTel_Movil As Global.System.Data.DataColumn
        
        Private columnE_Mail As Global.System.Data.DataColumn
        
        Private columnTipo_Comision As Global.System.Data.DataColumn
        
        Private columnTipo_Empleado As Global.System.Data.DataColumn
        
        Private columnPassWord As Global.System.Data.DataColumn
        
        Private columnActivar_PassWord As Global.System.Data.DataColumn
        
        Private columnCon_Presencia As Global.System.Data.DataColumn
        
        Private columnZurdo As Global.System.Data.DataColumn
        
        Private columnCodigo_Pulsera As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnNombre_Abrev1 As Global.System.Data.DataColumn
        
        Private columnNombre_Abrev2 As Global.System.Data.DataColumn
        
        Private columnOpc_AnularLinea As Global.System.Data.DataColumn
        
        Private columnOpc_DtoLinea As Global.System.Data.DataColumn
        
        Private columnOpc_Cobros As Global.System.Data.DataColumn
        
        Private columnOpc_OtrasOpciones As Global.System.Data.DataColumn
        
        Private columnOpc_TicketsFactura As Global.System.Data.DataColumn
        
        Private columnOpc_TraspasoMesas As Global.System.Data.DataColumn
        
        Private columnOpc_BorrarTicket As Global.System.Data.DataColumn
        
        Private columnOpc_Invitacion As Global.System.Data.DataColumn
        
        Private columnOpc_Dto As Global.System.Data.DataColumn
        
        Private columnOpc_Propina As Global.System.Data.DataColumn
        
        Private columnOpc_Cajon As Global.System.Data.DataColumn
        
        Private columnOpc_TransferenciaPago As Global.System.Data.DataColumn
        
        Private columnOpc_RepetirTicket As Global.System.Data.DataColumn
        
        Private columnOpc_Caja As Global.System.Data.DataColumn
        
        Private columnOpc_Personal As Global.System.Data.DataColumn
        
        Private columnOpc_AbonoTicket As Global.System.Data.DataColumn
        
        Private columnOpc_Utilidades As Global.System.Data.DataColumn
        
        Private columnOpc_Precio As Global.System.Data.DataColumn
        
        Private columnOpc_Comprobante As Global.System.Data.DataColumn
        
        Private columnOpc_DividirFactura As Global.System.Data.DataColumn
        
        Private columnOpc_Regalo As Global.System.Data.DataColumn
        
        Private columnOpc_SepararFacturas As Global.System.Data.DataColumn
        
        Private columnOpc_Recargo As Global.System.Data.DataColumn
        
        Private columnOpc_AbonoPorLinea As Global.System.Data.DataColumn
        
        Private columnOpc_AnularLineaCocina As Global.System.Data.DataColumn
        
        Private columnOpc_ModificarPrecio As Global.System.Data.DataColumn
        
        Private columnSupervisor As Global.System.Data.DataColumn
        
        Private columnOpc_Reservas As Global.System.Data.DataColumn
        
        Private columnOpc_VerBorrarCaja As Global.System.Data.DataColumn
        
        Private columnOpc_Informes As Global.System.Data.DataColumn
        
        Private columnOpc_ConsultaDocumentos As Global.System.Data.DataColumn
        
        Private columnOpc_ApuntesCaja As Global.System.Data.DataColumn
        
        Private columnOpc_Cierres As Global.System.Data.DataColumn
        
        Private columnOpc_Arqueo As Global.System.Data.DataColumn
        
        Private columnOpc_ImpArqueoCiego As Global.System.Data.DataColumn
        
        Private columnOpc_ImpArqueoGeneral As Global.System.Data.DataColumn
        
        Private columnOpc_ImpArqueoSimple As Global.System.Data.DataColumn
        
        Private columnOpc_ImpArqueoUnaSolaVez As Global.System.Data.DataColumn
        
        Private columnOpc_CerrarTurno As Global.System.Data.DataColumn
        
        Private columnOpc_CerrarDia As Global.System.Data.DataColumn
        
        Private columnOpc_ConfInformesAut As Global.System.Data.DataColumn
        
        Private columnOpc_LiquidacionCamareros As Global.System.Data.DataColumn
        
        Private columnOpc_ConceptosCaja As Global.System.Data.DataColumn
        
        Private columnOpc_Deposito As Global.System.Data.DataColumn
        
        Private columnOpc_CajonEnCaja As Global.System.Data.DataColumn
        
        Private columnOpc_AnularApunte As Global.System.Data.DataColumn
        
        Private columnOpc_NoBorrar_SiComprobante As Global.System.Data.DataColumn
        
        Private columnOpc_Fra_Rectificativas As Global.System.Data.DataColumn
        
        Private columnEmpleado_Vendedor As Global.System.Data.DataColumn
        
        Private columnSupervisor_CP As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnHandy_Modif_Precio As Global.System.Data.DataColumn
        
        Private columnHandy_Unidades_Negativas As Global.System.Data.DataColumn
        
        Private columnHandy_Anular_Linea_Envio_Cocina As Global.System.Data.DataColumn
        
        Private columnHandy_Anular_Linea As Global.System.Data.DataColumn
        
        Private columnHandy_Traspaso_Mesas As Global.System.Data.DataColumn
        
        Private columnHandy_Invitacion As Global.System.Data.DataColumn
        
        Private columnHandy_Anular_Linea_Comprobante As Global.System.Data.DataColumn
        
        Private columnHandy_Emitir_Ticket As Global.System.Data.DataColumn
        
        Private columnHandy_Emitir_Comprobante As Global.System.Data.DataColumn
        
        Private columnOpc_ConsultaSaldo As Global.System.Data.DataColumn
        
        Private columnOpc_CargaTarjeta As Global.System.Data.DataColumn
        
        Private columnOpc_Encargos As Global.System.Data.DataColumn
        
        Private columnActivar_passWord_Presencia As Global.System.Data.DataColumn
        
        Private columnAcceso_Informes As Global.System.Data.DataColumn
        
        Private columnOpc_UtilidadExterna As Global.System.Data.DataColumn
        
        Private columnOpc_EnvioSMS As Global.System.Data.DataColumn
        
        Private columnOpc_Cierres_Centralizados As Global.System.Data.DataColumn
        
        Private columnOpc_BorradorConsumiciones As Global.System.Data.DataColumn
        
        Private columnOpc_BorradorGuardarropa As Global.System.Data.DataColumn
        
        Private columnOpc_InformesAutomaticos As Global.System.Data.DataColumn
        
        Private columnOpc_Planning As Global.System.Data.DataColumn
        
        Private columnOpc_Rtf_FichasTecnicas As Global.System.Data.DataColumn
        
        Private columnHandy_P1_P5 As Global.System.Data.DataColumn
        
        Private columnHandy_SepararComanda As Global.System.Data.DataColumn
        
        Private columnOpc_ModifArqueoUnaVez As Global.System.Data.DataColumn
        
        Private columnOpc_ChequeRegalo As Global.System.Data.DataColumn
        
        Private columnOpc_ReservasTyC As Global.System.Data.DataColumn
        
        Private columnOpc_Arreglos As Global.System.Data.DataColumn
        
        Private columnOpc_UtilidadesCajonAut As Global.System.Data.DataColumn
        
        Private columnOpc_ResumenSaldos As Global.System.Data.DataColumn
        
        Private columnOpc_DesconexionHandys As Global.System.Data.DataColumn
        
        Private columnOpc_VariarUniEnviadasCocina As Global.System.Data.DataColumn
        
        Private columnHandy_VariarUniEnviadasCocina As Global.System.Data.DataColumn
        
        Private columnOpc_VariarUniComprobante As Global.System.Data.DataColumn
        
        Private columnHandy_VariarUniComprobante As Global.System.Data.DataColumn
        
        Private columnOpc_AnularLineaComandaAparcada As Global.System.Data.DataColumn
        
        Private columnHandy_AnularLineaComandaAparcada As Global.System.Data.DataColumn
        
        Private columnOpc_VariarPrecioComprobante As Global.System.Data.DataColumn
        
        Private columnHandy_VariarPrecioComprobante As Global.System.Data.DataColumn
        
        Private columnImpresora_Cajon As Global.System.Data.DataColumn
        
        Private columnPermiso_Para_Modificar_CP As Global.System.Data.DataColumn
        
        Private columnOpc_Anular_SubLineaEnviadaCocina As Global.System.Data.DataColumn
        
        Private columnHandy_Anular_SubLineaEnviadaCocina As Global.System.Data.DataColumn
        
        Private columnOpc_Anular_SubLineaComandaAparcada As Global.System.Data.DataColumn
        
        Private columnHandy_Anular_SubLineaComandaAparcada As Global.System.Data.DataColumn
        
        Private columnOpc_Anular_SubLineaEmisionComprobante As Global.System.Data.DataColumn
        
        Private columnHandy_Anular_SubLineaEmisionComprobante As Global.System.Data.DataColumn
        
        Private columnSeguridadCajonAutomatico As Global.System.Data.DataColumn
        
        Private columnSeguridadSMARTtill As Global.System.Data.DataColumn
        
        Private columnOpc_ReabrirTurnos As Global.System.Data.DataColumn
        
        Private columnOpc_ModificarClientes As Global.System.Data.DataColumn
        
        Private columnOpc_EstadisticaVentas As Global.System.Data.DataColumn
        
        Private columnTipoJornada_CP As Global.System.Data.DataColumn
        
        Private columnHoras_LunesCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_LuneasCP As Global.System.Data.DataColumn
        
        Private columnHoras_MartesCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_MartesCP As Global.System.Data.DataColumn
        
        Private columnHoras_MiercolesCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_MiercolesCP As Global.System.Data.DataColumn
        
        Private columnHoras_JuevesCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_JuevesCP As Global.System.Data.DataColumn
        
        Private columnHoras_ViernesCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_ViernesCP As Global.System.Data.DataColumn
        
        Private columnHoras_SabadoCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_SabadoCP As Global.System.Data.DataColumn
        
        Private columnHoras_DomingoCP As Global.System.Data.DataColumn
        
        Private columnHorasPactadas_DomingoCP As Global.System.Data.DataColumn
        
        Private columnTotalHoras As Global.System.Data.DataColumn
        
        Private columnTotalHorasParciales As Global.System.Data.DataColumn
        
        Private columnRestriccCambioFechaInf As Global.System.Data.DataColumn
        
        Private columnNuevosPermisos As Global.System.Data.DataColumn
        
        Private columnPerfilInformes As Global.System.Data.DataColumn
        
        Private columnSoloInformesDelPerfil As Global.System.Data.DataColumn
        
        Private columnSoloAccesoInformesBackOfficeWeb As Global.System.Data.DataColumn
        
        Private columnInicio_Cta_IBAN As Global.System.Data.DataColumn
        
        Private columnCuenta_Corriente As Global.System.Data.DataColumn
        
        Private columnBIC As Global.System.Data.DataColumn
        
        Private columnNombre_ListadosControlPresencia As Global.System.Data.DataColumn
        
        Private columnCodigoEmpleado_Timenet As Global.System.Data.DataColumn
        
        Private columnNexus_StaffId As Global.System.Data.DataColumn
        
        Private columnNexus_StaffName As Global.System.Data.DataColumn
        
        Private columnNexus_StaffReviewsURL As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CamarerosRowChanging As CamarerosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CamarerosRowChanged As CamarerosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CamarerosRowDeleting As CamarerosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CamarerosRowDeleted As CamarerosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Camareros"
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
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
    End Class
    
End Class
