'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsImportaciones"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsImportaciones
    Inherits Global.System.Data.DataSet
    
    Private tableDTImport As DTImportDataTable
    
    Private tableDTGalnetor As DTGalnetorDataTable
    
    Private tableDTZensalix As DTZensalixDataTable
    
    Private tableDTZensalix2 As DTZensalix2DataTable
    
    Private tableDTTeldalin As DTTeldalinDataTable
    
    Private tableDTZensalix3 As DTZensalix3DataTable
    
    Private tableDTZensalix4 As DTZensalix4DataTable
    
    Private tableDTGalnetor2 As DTGalnetor2DataTable
    
    Private tableDTZensalix5 As DTZensalix5DataTable
    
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
            If (Not (ds.Tables("DTImport")) Is Nothing) Then
                MyBase.Tables.Add(New DTImportDataTable(ds.Tables("DTImport")))
            End If
            If (Not (ds.Tables("DTGalnetor")) Is Nothing) Then
                MyBase.Tables.Add(New DTGalnetorDataTable(ds.Tables("DTGalnetor")))
            End If
            If (Not (ds.Tables("DTZensalix")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalixDataTable(ds.Tables("DTZensalix")))
            End If
            If (Not (ds.Tables("DTZensalix2")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix2DataTable(ds.Tables("DTZensalix2")))
            End If
            If (Not (ds.Tables("DTTeldalin")) Is Nothing) Then
                MyBase.Tables.Add(New DTTeldalinDataTable(ds.Tables("DTTeldalin")))
            End If
            If (Not (ds.Tables("DTZensalix3")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix3DataTable(ds.Tables("DTZensalix3")))
            End If
            If (Not (ds.Tables("DTZensalix4")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix4DataTable(ds.Tables("DTZensalix4")))
            End If
            If (Not (ds.Tables("DTGalnetor2")) Is Nothing) Then
                MyBase.Tables.Add(New DTGalnetor2DataTable(ds.Tables("DTGalnetor2")))
            End If
            If (Not (ds.Tables("DTZensalix5")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix5DataTable(ds.Tables("DTZensalix5")))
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
    Public ReadOnly Property DTImport() As DTImportDataTable
        Get
            Return Me.tableDTImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTGalnetor() As DTGalnetorDataTable
        Get
            Return Me.tableDTGalnetor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTZensalix() As DTZensalixDataTable
        Get
            Return Me.tableDTZensalix
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTZensalix2() As DTZensalix2DataTable
        Get
            Return Me.tableDTZensalix2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTTeldalin() As DTTeldalinDataTable
        Get
            Return Me.tableDTTeldalin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTZensalix3() As DTZensalix3DataTable
        Get
            Return Me.tableDTZensalix3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTZensalix4() As DTZensalix4DataTable
        Get
            Return Me.tableDTZensalix4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTGalnetor2() As DTGalnetor2DataTable
        Get
            Return Me.tableDTGalnetor2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTZensalix5() As DTZensalix5DataTable
        Get
            Return Me.tableDTZensalix5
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
        Dim cln As DsImportaciones = CType(MyBase.Clone,DsImportaciones)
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
            If (Not (ds.Tables("DTImport")) Is Nothing) Then
                MyBase.Tables.Add(New DTImportDataTable(ds.Tables("DTImport")))
            End If
            If (Not (ds.Tables("DTGalnetor")) Is Nothing) Then
                MyBase.Tables.Add(New DTGalnetorDataTable(ds.Tables("DTGalnetor")))
            End If
            If (Not (ds.Tables("DTZensalix")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalixDataTable(ds.Tables("DTZensalix")))
            End If
            If (Not (ds.Tables("DTZensalix2")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix2DataTable(ds.Tables("DTZensalix2")))
            End If
            If (Not (ds.Tables("DTTeldalin")) Is Nothing) Then
                MyBase.Tables.Add(New DTTeldalinDataTable(ds.Tables("DTTeldalin")))
            End If
            If (Not (ds.Tables("DTZensalix3")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix3DataTable(ds.Tables("DTZensalix3")))
            End If
            If (Not (ds.Tables("DTZensalix4")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix4DataTable(ds.Tables("DTZensalix4")))
            End If
            If (Not (ds.Tables("DTGalnetor2")) Is Nothing) Then
                MyBase.Tables.Add(New DTGalnetor2DataTable(ds.Tables("DTGalnetor2")))
            End If
            If (Not (ds.Tables("DTZensalix5")) Is Nothing) Then
                MyBase.Tables.Add(New DTZensalix5DataTable(ds.Tables("DTZensalix5")))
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
        Me.tableDTImport = CType(MyBase.Tables("DTImport"),DTImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTImport) Is Nothing) Then
                Me.tableDTImport.InitVars
            End If
        End If
        Me.tableDTGalnetor = CType(MyBase.Tables("DTGalnetor"),DTGalnetorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTGalnetor) Is Nothing) Then
                Me.tableDTGalnetor.InitVars
            End If
        End If
        Me.tableDTZensalix = CType(MyBase.Tables("DTZensalix"),DTZensalixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTZensalix) Is Nothing) Then
                Me.tableDTZensalix.InitVars
            End If
        End If
        Me.tableDTZensalix2 = CType(MyBase.Tables("DTZensalix2"),DTZensalix2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTZensalix2) Is Nothing) Then
                Me.tableDTZensalix2.InitVars
            End If
        End If
        Me.tableDTTeldalin = CType(MyBase.Tables("DTTeldalin"),DTTeldalinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTTeldalin) Is Nothing) Then
                Me.tableDTTeldalin.InitVars
            End If
        End If
        Me.tableDTZensalix3 = CType(MyBase.Tables("DTZensalix3"),DTZensalix3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTZensalix3) Is Nothing) Then
                Me.tableDTZensalix3.InitVars
            End If
        End If
        Me.tableDTZensalix4 = CType(MyBase.Tables("DTZensalix4"),DTZensalix4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTZensalix4) Is Nothing) Then
                Me.tableDTZensalix4.InitVars
            End If
        End If
        Me.tableDTGalnetor2 = CType(MyBase.Tables("DTGalnetor2"),DTGalnetor2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTGalnetor2) Is Nothing) Then
                Me.tableDTGalnetor2.InitVars
            End If
        End If
        Me.tableDTZensalix5 = CType(MyBase.Tables("DTZensalix5"),DTZensalix5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTZensalix5) Is Nothing) Then
                Me.tableDTZensalix5.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsImportaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImportaciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTImport = New DTImportDataTable()
        MyBase.Tables.Add(Me.tableDTImport)
        Me.tableDTGalnetor = New DTGalnetorDataTable()
        MyBase.Tables.Add(Me.tableDTGalnetor)
        Me.tableDTZensalix = New DTZensalixDataTable()
        MyBase.Tables.Add(Me.tableDTZensalix)
        Me.tableDTZensalix2 = New DTZensalix2DataTable()
        MyBase.Tables.Add(Me.tableDTZensalix2)
        Me.tableDTTeldalin = New DTTeldalinDataTable()
        MyBase.Tables.Add(Me.tableDTTeldalin)
        Me.tableDTZensalix3 = New DTZensalix3DataTable()
        MyBase.Tables.Add(Me.tableDTZensalix3)
        Me.tableDTZensalix4 = New DTZensalix4DataTable()
        MyBase.Tables.Add(Me.tableDTZensalix4)
        Me.tableDTGalnetor2 = New DTGalnetor2DataTable()
        MyBase.Tables.Add(Me.tableDTGalnetor2)
        Me.tableDTZensalix5 = New DTZensalix5DataTable()
        MyBase.Tables.Add(Me.tableDTZensalix5)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTGalnetor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTZensalix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTZensalix2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTTeldalin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTZensalix3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTZensalix4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTGalnetor2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTZensalix5() As Boolean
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
        Dim ds As DsImportaciones = New DsImportaciones()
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
    Partial Public Class DTImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTImportRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnRapport As Global.System.Data.DataColumn
        
        Private columnFicheroRapport As Global.System.Data.DataColumn
        
        Private columnSobreFamilias As Global.System.Data.DataColumn
        
        Private columnFicheroFamilias As Global.System.Data.DataColumn
        
        Private columnSobreSubfamilias As Global.System.Data.DataColumn
        
        Private columnFicheroSubfamilias As Global.System.Data.DataColumn
        
        Private columnSobreDepartamentos As Global.System.Data.DataColumn
        
        Private columnFicheroDepartamentos As Global.System.Data.DataColumn
        
        Private columnSobreAlternativos As Global.System.Data.DataColumn
        
        Private columnFicheroAlternativos As Global.System.Data.DataColumn
        
        Private columnArtCrearIVAC As Global.System.Data.DataColumn
        
        Private columnArtCrearFamilia As Global.System.Data.DataColumn
        
        Private columnArtCrearSubfamilia As Global.System.Data.DataColumn
        
        Private columnArtCrearDepartamento As Global.System.Data.DataColumn
        
        Private columnFicheroArticulos As Global.System.Data.DataColumn
        
        Private columnAlbaCCrearAlmacen As Global.System.Data.DataColumn
        
        Private columnAlbaCCrearIVA As Global.System.Data.DataColumn
        
        Private columnAlbaCTipoActualiz As Global.System.Data.DataColumn
        
        Private columnAlbaCUdSup As Global.System.Data.DataColumn
        
        Private columnFicheroAlbaC As Global.System.Data.DataColumn
        
        Private columnSeparador As Global.System.Data.DataColumn
        
        Private columnTipoArticulos As Global.System.Data.DataColumn
        
        Private columnSobreClientes As Global.System.Data.DataColumn
        
        Private columnCliCrearFP As Global.System.Data.DataColumn
        
        Private columnCliCrearCP As Global.System.Data.DataColumn
        
        Private columnFicheroClientes As Global.System.Data.DataColumn
        
        Private columnSobreProveedores As Global.System.Data.DataColumn
        
        Private columnProvCrearCP As Global.System.Data.DataColumn
        
        Private columnProvCrearFP As Global.System.Data.DataColumn
        
        Private columnFicheroProveedores As Global.System.Data.DataColumn
        
        Private columnSobreCamareros As Global.System.Data.DataColumn
        
        Private columnCamCrearCP As Global.System.Data.DataColumn
        
        Private columnFicheroCamareros As Global.System.Data.DataColumn
        
        Private columnArtCrearIVAV As Global.System.Data.DataColumn
        
        Private columnArtCrearProveedor As Global.System.Data.DataColumn
        
        Private columnAlbaCPedirConfirm As Global.System.Data.DataColumn
        
        Private columnFicheroClientesSDO As Global.System.Data.DataColumn
        
        Private columnSobreClientesSDO As Global.System.Data.DataColumn
        
        Private columnClientesSDOCrearCP As Global.System.Data.DataColumn
        
        Private columnClientesSDOCrearCalle As Global.System.Data.DataColumn
        
        Private columnArtCrearDescrAbrev As Global.System.Data.DataColumn
        
        Private columnArtCrearDescrGraf As Global.System.Data.DataColumn
        
        Private columnSobrePuntos As Global.System.Data.DataColumn
        
        Private columnFicheroPuntos As Global.System.Data.DataColumn
        
        Private columnSobrePoblaciones As Global.System.Data.DataColumn
        
        Private columnFicheroPoblaciones As Global.System.Data.DataColumn
        
        Private columnArtInventariable As Global.System.Data.DataColumn
        
        Private columnAlbaCCambioUPC As Global.System.Data.DataColumn
        
        Private columnFicheroArticulosTyC As Global.System.Data.DataColumn
        
        Private columnArtTyCCrearIVAC As Global.System.Data.DataColumn
        
        Private columnArtTyCCrearIVAV As Global.System.Data.DataColumn
        
        Private columnArtTyCCrearProveedor As Global.System.Data.DataColumn
        
        Private columnArtTyCCrearFamilia As Global.System.Data.DataColumn
        
        Private columnArtTyCCrearSubfamilia As Global.System.Data.DataColumn
        
        Private columnArtTyCCrearDepartamento As Global.System.Data.DataColumn
        
        Private columnFicheroSITyC As Global.System.Data.DataColumn
        
        Private columnSICrearAlmacenTyC As Global.System.Data.DataColumn
        
        Private columnArtArticuloTPV As Global.System.Data.DataColumn
        
        Private columnArtPrecioModif As Global.System.Data.DataColumn
        
        Private columnArtVendible As Global.System.Data.DataColumn
        
        Private columnCrearMinMax As Global.System.Data.DataColumn
        
        Private columnFicheroMinMax As Global.System.Data.DataColumn
        
        Private columnSobreZonas As Global.System.Data.DataColumn
        
        Private columnFicheroZonas As Global.System.Data.DataColumn
        
        Private columnSobreCalles As Global.System.Data.DataColumn
        
        Private columnCallesCPCrear As Global.System.Data.DataColumn
        
        Private columnFicheroCalles As Global.System.Data.DataColumn
        
        Private columnCallesZonaCrear As Global.System.Data.DataColumn
        
        Public Event DTImportRowChanging As DTImportRowChangeEventHandler
        
        Public Event DTImportRowChanged As DTImportRowChangeEventHandler
        
        Public Event DTImportRowDeleting As DTImportRowChangeEventHandler
        
        Public Event DTImportRowDeleted As DTImportRowChangeEventHandler
        
        Private Sub DTImportDataTable_DTImportRowChanging(ByVal sender As Object, ByVal e As DTImportRowChangeEvent) Handles Me.DTImportRowChanging
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTImport"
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
        
    End Class
    
End Class
