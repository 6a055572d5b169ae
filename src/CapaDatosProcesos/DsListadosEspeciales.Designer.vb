'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsListadosEspeciales"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsListadosEspeciales
    Inherits Global.System.Data.DataSet
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitializeTableFields(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DtEspecial")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecialDataTable(ds.Tables("DtEspecial")))
            End If
            If (Not (ds.Tables("DtEspecialPuente")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecialPuenteDataTable(ds.Tables("DtEspecialPuente")))
            End If
            If (Not (ds.Tables("DtEspecialPuente1")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecialPuente1DataTable(ds.Tables("DtEspecialPuente1")))
            End If
            If (Not (ds.Tables("DtVentas")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentasDataTable(ds.Tables("DtVentas")))
            End If
            If (Not (ds.Tables("DtVentasTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentasTerminalDataTable(ds.Tables("DtVentasTerminal")))
            End If
            If (Not (ds.Tables("DtVentas1")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentas1DataTable(ds.Tables("DtVentas1")))
            End If
            If (Not (ds.Tables("DtEspecial14Tpv")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial14TpvDataTable(ds.Tables("DtEspecial14Tpv")))
            End If
            If (Not (ds.Tables("DtEspecial14Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial14GestionDataTable(ds.Tables("DtEspecial14Gestion")))
            End If
            If (Not (ds.Tables("DtEspecial14Menus")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial14MenusDataTable(ds.Tables("DtEspecial14Menus")))
            End If
            If (Not (ds.Tables("DtEspecial15")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial15DataTable(ds.Tables("DtEspecial15")))
            End If
            If (Not (ds.Tables("DtCombinadosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New DtCombinadosPerfilDataTable(ds.Tables("DtCombinadosPerfil")))
            End If
            If (Not (ds.Tables("DtEspecial17")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial17DataTable(ds.Tables("DtEspecial17")))
            End If
            If (Not (ds.Tables("DtEspecial18")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial18DataTable(ds.Tables("DtEspecial18")))
            End If
            If (Not (ds.Tables("DtEspecial21")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial21DataTable(ds.Tables("DtEspecial21")))
            End If
            If (Not (ds.Tables("DtEspecial22")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial22DataTable(ds.Tables("DtEspecial22")))
            End If
            If (Not (ds.Tables("DtEspecial23")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial23DataTable(ds.Tables("DtEspecial23")))
            End If
            If (Not (ds.Tables("DtEspecial26")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial26DataTable(ds.Tables("DtEspecial26")))
            End If
            If (Not (ds.Tables("DtEspecial261")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial261DataTable(ds.Tables("DtEspecial261")))
            End If
            If (Not (ds.Tables("DtEspVentas")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspVentasDataTable(ds.Tables("DtEspVentas")))
            End If
            If (Not (ds.Tables("DtEspDepar")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspDeparDataTable(ds.Tables("DtEspDepar")))
            End If
            If (Not (ds.Tables("DtEspArt")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspArtDataTable(ds.Tables("DtEspArt")))
            End If
            If (Not (ds.Tables("DtEspecial32")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial32DataTable(ds.Tables("DtEspecial32")))
            End If
            If (Not (ds.Tables("DtDocCabe4")) Is Nothing) Then
                MyBase.Tables.Add(New DtDocCabe4DataTable(ds.Tables("DtDocCabe4")))
            End If
            If (Not (ds.Tables("DtEspecial33")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial33DataTable(ds.Tables("DtEspecial33")))
            End If
            If (Not (ds.Tables("General")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralDataTable(ds.Tables("General")))
            End If
            If (Not (ds.Tables("DtEspecial34")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial34DataTable(ds.Tables("DtEspecial34")))
            End If
            If (Not (ds.Tables("DtEspecial35")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial35DataTable(ds.Tables("DtEspecial35")))
            End If
            If (Not (ds.Tables("DtComparativaPLUTic")) Is Nothing) Then
                MyBase.Tables.Add(New DtComparativaPLUTicDataTable(ds.Tables("DtComparativaPLUTic")))
            End If
            If (Not (ds.Tables("DtEspecial36")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial36DataTable(ds.Tables("DtEspecial36")))
            End If
            If (Not (ds.Tables("DtEspecial39")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial39DataTable(ds.Tables("DtEspecial39")))
            End If
            If (Not (ds.Tables("DtEspecial40")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial40DataTable(ds.Tables("DtEspecial40")))
            End If
            If (Not (ds.Tables("DtEspecial41")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial41DataTable(ds.Tables("DtEspecial41")))
            End If
            If (Not (ds.Tables("DtEspecial42")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial42DataTable(ds.Tables("DtEspecial42")))
            End If
            If (Not (ds.Tables("DtEspecial44")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial44DataTable(ds.Tables("DtEspecial44")))
            End If
            If (Not (ds.Tables("DtEspecial47")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial47DataTable(ds.Tables("DtEspecial47")))
            End If
            If (Not (ds.Tables("DtEspecial48")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48DataTable(ds.Tables("DtEspecial48")))
            End If
            If (Not (ds.Tables("DtEspecial47Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial47GestionDataTable(ds.Tables("DtEspecial47Gestion")))
            End If
            If (Not (ds.Tables("DtEspecial48Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48GestionDataTable(ds.Tables("DtEspecial48Gestion")))
            End If
            If (Not (ds.Tables("DtEspecial48Iva")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48IvaDataTable(ds.Tables("DtEspecial48Iva")))
            End If
            If (Not (ds.Tables("DtEspecial48IvaGes")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48IvaGesDataTable(ds.Tables("DtEspecial48IvaGes")))
            End If
            If (Not (ds.Tables("DtHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtHorasDataTable(ds.Tables("DtHoras")))
            End If
            If (Not (ds.Tables("DtEspecil57")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecil57DataTable(ds.Tables("DtEspecil57")))
            End If
            If (Not (ds.Tables("DtEspecial62")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial62DataTable(ds.Tables("DtEspecial62")))
            End If
            If (Not (ds.Tables("DtEspecial62His")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial62HisDataTable(ds.Tables("DtEspecial62His")))
            End If
            If (Not (ds.Tables("DtEspecial76")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial76DataTable(ds.Tables("DtEspecial76")))
            End If
            If (Not (ds.Tables("DtEspecial81")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial81DataTable(ds.Tables("DtEspecial81")))
            End If
            If (Not (ds.Tables("DtEspecial82")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial82DataTable(ds.Tables("DtEspecial82")))
            End If
            If (Not (ds.Tables("DtEspecial84")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial84DataTable(ds.Tables("DtEspecial84")))
            End If
            If (Not (ds.Tables("DtCaja")) Is Nothing) Then
                MyBase.Tables.Add(New DtCajaDataTable(ds.Tables("DtCaja")))
            End If
            If (Not (ds.Tables("DTInventario")) Is Nothing) Then
                MyBase.Tables.Add(New DTInventarioDataTable(ds.Tables("DTInventario")))
            End If
            If (Not (ds.Tables("LineasGestion")) Is Nothing) Then
                MyBase.Tables.Add(New LineasGestionDataTable(ds.Tables("LineasGestion")))
            End If
            If (Not (ds.Tables("DtEspecial117")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial117DataTable(ds.Tables("DtEspecial117")))
            End If
            If (Not (ds.Tables("DtEspecial125")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial125DataTable(ds.Tables("DtEspecial125")))
            End If
            If (Not (ds.Tables("DtEspecial134")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial134DataTable(ds.Tables("DtEspecial134")))
            End If
            If (Not (ds.Tables("DtComprasTyC")) Is Nothing) Then
                MyBase.Tables.Add(New DtComprasTyCDataTable(ds.Tables("DtComprasTyC")))
            End If
            If (Not (ds.Tables("DtStock")) Is Nothing) Then
                MyBase.Tables.Add(New DtStockDataTable(ds.Tables("DtStock")))
            End If
            If (Not (ds.Tables("DtDiasHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtDiasHorasDataTable(ds.Tables("DtDiasHoras")))
            End If
            If (Not (ds.Tables("DtEspecial158")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial158DataTable(ds.Tables("DtEspecial158")))
            End If
            If (Not (ds.Tables("DtDetalleHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtDetalleHorasDataTable(ds.Tables("DtDetalleHoras")))
            End If
            If (Not (ds.Tables("DtVentaTyc")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentaTycDataTable(ds.Tables("DtVentaTyc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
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
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DtEspecial")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecialDataTable(ds.Tables("DtEspecial")))
            End If
            If (Not (ds.Tables("DtEspecialPuente")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecialPuenteDataTable(ds.Tables("DtEspecialPuente")))
            End If
            If (Not (ds.Tables("DtEspecialPuente1")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecialPuente1DataTable(ds.Tables("DtEspecialPuente1")))
            End If
            If (Not (ds.Tables("DtVentas")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentasDataTable(ds.Tables("DtVentas")))
            End If
            If (Not (ds.Tables("DtVentasTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentasTerminalDataTable(ds.Tables("DtVentasTerminal")))
            End If
            If (Not (ds.Tables("DtVentas1")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentas1DataTable(ds.Tables("DtVentas1")))
            End If
            If (Not (ds.Tables("DtEspecial14Tpv")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial14TpvDataTable(ds.Tables("DtEspecial14Tpv")))
            End If
            If (Not (ds.Tables("DtEspecial14Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial14GestionDataTable(ds.Tables("DtEspecial14Gestion")))
            End If
            If (Not (ds.Tables("DtEspecial14Menus")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial14MenusDataTable(ds.Tables("DtEspecial14Menus")))
            End If
            If (Not (ds.Tables("DtEspecial15")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial15DataTable(ds.Tables("DtEspecial15")))
            End If
            If (Not (ds.Tables("DtCombinadosPerfil")) Is Nothing) Then
                MyBase.Tables.Add(New DtCombinadosPerfilDataTable(ds.Tables("DtCombinadosPerfil")))
            End If
            If (Not (ds.Tables("DtEspecial17")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial17DataTable(ds.Tables("DtEspecial17")))
            End If
            If (Not (ds.Tables("DtEspecial18")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial18DataTable(ds.Tables("DtEspecial18")))
            End If
            If (Not (ds.Tables("DtEspecial21")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial21DataTable(ds.Tables("DtEspecial21")))
            End If
            If (Not (ds.Tables("DtEspecial22")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial22DataTable(ds.Tables("DtEspecial22")))
            End If
            If (Not (ds.Tables("DtEspecial23")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial23DataTable(ds.Tables("DtEspecial23")))
            End If
            If (Not (ds.Tables("DtEspecial26")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial26DataTable(ds.Tables("DtEspecial26")))
            End If
            If (Not (ds.Tables("DtEspecial261")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial261DataTable(ds.Tables("DtEspecial261")))
            End If
            If (Not (ds.Tables("DtEspVentas")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspVentasDataTable(ds.Tables("DtEspVentas")))
            End If
            If (Not (ds.Tables("DtEspDepar")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspDeparDataTable(ds.Tables("DtEspDepar")))
            End If
            If (Not (ds.Tables("DtEspArt")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspArtDataTable(ds.Tables("DtEspArt")))
            End If
            If (Not (ds.Tables("DtEspecial32")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial32DataTable(ds.Tables("DtEspecial32")))
            End If
            If (Not (ds.Tables("DtDocCabe4")) Is Nothing) Then
                MyBase.Tables.Add(New DtDocCabe4DataTable(ds.Tables("DtDocCabe4")))
            End If
            If (Not (ds.Tables("DtEspecial33")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial33DataTable(ds.Tables("DtEspecial33")))
            End If
            If (Not (ds.Tables("General")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralDataTable(ds.Tables("General")))
            End If
            If (Not (ds.Tables("DtEspecial34")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial34DataTable(ds.Tables("DtEspecial34")))
            End If
            If (Not (ds.Tables("DtEspecial35")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial35DataTable(ds.Tables("DtEspecial35")))
            End If
            If (Not (ds.Tables("DtComparativaPLUTic")) Is Nothing) Then
                MyBase.Tables.Add(New DtComparativaPLUTicDataTable(ds.Tables("DtComparativaPLUTic")))
            End If
            If (Not (ds.Tables("DtEspecial36")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial36DataTable(ds.Tables("DtEspecial36")))
            End If
            If (Not (ds.Tables("DtEspecial39")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial39DataTable(ds.Tables("DtEspecial39")))
            End If
            If (Not (ds.Tables("DtEspecial40")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial40DataTable(ds.Tables("DtEspecial40")))
            End If
            If (Not (ds.Tables("DtEspecial41")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial41DataTable(ds.Tables("DtEspecial41")))
            End If
            If (Not (ds.Tables("DtEspecial42")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial42DataTable(ds.Tables("DtEspecial42")))
            End If
            If (Not (ds.Tables("DtEspecial44")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial44DataTable(ds.Tables("DtEspecial44")))
            End If
            If (Not (ds.Tables("DtEspecial47")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial47DataTable(ds.Tables("DtEspecial47")))
            End If
            If (Not (ds.Tables("DtEspecial48")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48DataTable(ds.Tables("DtEspecial48")))
            End If
            If (Not (ds.Tables("DtEspecial47Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial47GestionDataTable(ds.Tables("DtEspecial47Gestion")))
            End If
            If (Not (ds.Tables("DtEspecial48Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48GestionDataTable(ds.Tables("DtEspecial48Gestion")))
            End If
            If (Not (ds.Tables("DtEspecial48Iva")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48IvaDataTable(ds.Tables("DtEspecial48Iva")))
            End If
            If (Not (ds.Tables("DtEspecial48IvaGes")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial48IvaGesDataTable(ds.Tables("DtEspecial48IvaGes")))
            End If
            If (Not (ds.Tables("DtHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtHorasDataTable(ds.Tables("DtHoras")))
            End If
            If (Not (ds.Tables("DtEspecil57")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecil57DataTable(ds.Tables("DtEspecil57")))
            End If
            If (Not (ds.Tables("DtEspecial62")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial62DataTable(ds.Tables("DtEspecial62")))
            End If
            If (Not (ds.Tables("DtEspecial62His")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial62HisDataTable(ds.Tables("DtEspecial62His")))
            End If
            If (Not (ds.Tables("DtEspecial76")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial76DataTable(ds.Tables("DtEspecial76")))
            End If
            If (Not (ds.Tables("DtEspecial81")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial81DataTable(ds.Tables("DtEspecial81")))
            End If
            If (Not (ds.Tables("DtEspecial82")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial82DataTable(ds.Tables("DtEspecial82")))
            End If
            If (Not (ds.Tables("DtEspecial84")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial84DataTable(ds.Tables("DtEspecial84")))
            End If
            If (Not (ds.Tables("DtCaja")) Is Nothing) Then
                MyBase.Tables.Add(New DtCajaDataTable(ds.Tables("DtCaja")))
            End If
            If (Not (ds.Tables("DTInventario")) Is Nothing) Then
                MyBase.Tables.Add(New DTInventarioDataTable(ds.Tables("DTInventario")))
            End If
            If (Not (ds.Tables("LineasGestion")) Is Nothing) Then
                MyBase.Tables.Add(New LineasGestionDataTable(ds.Tables("LineasGestion")))
            End If
            If (Not (ds.Tables("DtEspecial117")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial117DataTable(ds.Tables("DtEspecial117")))
            End If
            If (Not (ds.Tables("DtEspecial125")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial125DataTable(ds.Tables("DtEspecial125")))
            End If
            If (Not (ds.Tables("DtEspecial134")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial134DataTable(ds.Tables("DtEspecial134")))
            End If
            If (Not (ds.Tables("DtComprasTyC")) Is Nothing) Then
                MyBase.Tables.Add(New DtComprasTyCDataTable(ds.Tables("DtComprasTyC")))
            End If
            If (Not (ds.Tables("DtStock")) Is Nothing) Then
                MyBase.Tables.Add(New DtStockDataTable(ds.Tables("DtStock")))
            End If
            If (Not (ds.Tables("DtDiasHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtDiasHorasDataTable(ds.Tables("DtDiasHoras")))
            End If
            If (Not (ds.Tables("DtEspecial158")) Is Nothing) Then
                MyBase.Tables.Add(New DtEspecial158DataTable(ds.Tables("DtEspecial158")))
            End If
            If (Not (ds.Tables("DtDetalleHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtDetalleHorasDataTable(ds.Tables("DtDetalleHoras")))
            End If
            If (Not (ds.Tables("DtVentaTyc")) Is Nothing) Then
                MyBase.Tables.Add(New DtVentaTycDataTable(ds.Tables("DtVentaTyc")))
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
    Friend Sub InitializeTableFields(ByVal initTable As Boolean)
        Me.tableDtEspecial = CType(MyBase.Tables("DtEspecial"),DtEspecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial) Is Nothing) Then
                Me.tableDtEspecial.InitVars
            End If
        End If
        Me.tableDtEspecialPuente = CType(MyBase.Tables("DtEspecialPuente"),DtEspecialPuenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecialPuente) Is Nothing) Then
                Me.tableDtEspecialPuente.InitVars
            End If
        End If
        Me.tableDtEspecialPuente1 = CType(MyBase.Tables("DtEspecialPuente1"),DtEspecialPuente1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecialPuente1) Is Nothing) Then
                Me.tableDtEspecialPuente1.InitVars
            End If
        End If
        Me.tableDtVentas = CType(MyBase.Tables("DtVentas"),DtVentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtVentas) Is Nothing) Then
                Me.tableDtVentas.InitVars
            End If
        End If
        Me.tableDtVentasTerminal = CType(MyBase.Tables("DtVentasTerminal"),DtVentasTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtVentasTerminal) Is Nothing) Then
                Me.tableDtVentasTerminal.InitVars
            End If
        End If
        Me.tableDtVentas1 = CType(MyBase.Tables("DtVentas1"),DtVentas1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtVentas1) Is Nothing) Then
                Me.tableDtVentas1.InitVars
            End If
        End If
        Me.tableDtEspecial14Tpv = CType(MyBase.Tables("DtEspecial14Tpv"),DtEspecial14TpvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial14Tpv) Is Nothing) Then
                Me.tableDtEspecial14Tpv.InitVars
            End If
        End If
        Me.tableDtEspecial14Gestion = CType(MyBase.Tables("DtEspecial14Gestion"),DtEspecial14GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial14Gestion) Is Nothing) Then
                Me.tableDtEspecial14Gestion.InitVars
            End If
        End If
        Me.tableDtEspecial14Menus = CType(MyBase.Tables("DtEspecial14Menus"),DtEspecial14MenusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial14Menus) Is Nothing) Then
                Me.tableDtEspecial14Menus.InitVars
            End If
        End If
        Me.tableDtEspecial15 = CType(MyBase.Tables("DtEspecial15"),DtEspecial15DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial15) Is Nothing) Then
                Me.tableDtEspecial15.InitVars
            End If
        End If
        Me.tableDtCombinadosPerfil = CType(MyBase.Tables("DtCombinadosPerfil"),DtCombinadosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCombinadosPerfil) Is Nothing) Then
                Me.tableDtCombinadosPerfil.InitVars
            End If
        End If
        Me.tableDtEspecial17 = CType(MyBase.Tables("DtEspecial17"),DtEspecial17DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial17) Is Nothing) Then
                Me.tableDtEspecial17.InitVars
            End If
        End If
        Me.tableDtEspecial18 = CType(MyBase.Tables("DtEspecial18"),DtEspecial18DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial18) Is Nothing) Then
                Me.tableDtEspecial18.InitVars
            End If
        End If
        Me.tableDtEspecial21 = CType(MyBase.Tables("DtEspecial21"),DtEspecial21DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial21) Is Nothing) Then
                Me.tableDtEspecial21.InitVars
            End If
        End If
        Me.tableDtEspecial22 = CType(MyBase.Tables("DtEspecial22"),DtEspecial22DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial22) Is Nothing) Then
                Me.tableDtEspecial22.InitVars
            End If
        End If
        Me.tableDtEspecial23 = CType(MyBase.Tables("DtEspecial23"),DtEspecial23DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial23) Is Nothing) Then
                Me.tableDtEspecial23.InitVars
            End If
        End If
        Me.tableDtEspecial26 = CType(MyBase.Tables("DtEspecial26"),DtEspecial26DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial26) Is Nothing) Then
                Me.tableDtEspecial26.InitVars
            End If
        End If
        Me.tableDtEspecial261 = CType(MyBase.Tables("DtEspecial261"),DtEspecial261DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial261) Is Nothing) Then
                Me.tableDtEspecial261.InitVars
            End If
        End If
        Me.tableDtEspVentas = CType(MyBase.Tables("DtEspVentas"),DtEspVentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspVentas) Is Nothing) Then
                Me.tableDtEspVentas.InitVars
            End If
        End If
        Me.tableDtEspDepar = CType(MyBase.Tables("DtEspDepar"),DtEspDeparDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspDepar) Is Nothing) Then
                Me.tableDtEspDepar.InitVars
            End If
        End If
        Me.tableDtEspArt = CType(MyBase.Tables("DtEspArt"),DtEspArtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspArt) Is Nothing) Then
                Me.tableDtEspArt.InitVars
            End If
        End If
        Me.tableDtEspecial32 = CType(MyBase.Tables("DtEspecial32"),DtEspecial32DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial32) Is Nothing) Then
                Me.tableDtEspecial32.InitVars
            End If
        End If
        Me.tableDtDocCabe4 = CType(MyBase.Tables("DtDocCabe4"),DtDocCabe4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe4) Is Nothing) Then
                Me.tableDtDocCabe4.InitVars
            End If
        End If
        Me.tableDtEspecial33 = CType(MyBase.Tables("DtEspecial33"),DtEspecial33DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial33) Is Nothing) Then
                Me.tableDtEspecial33.InitVars
            End If
        End If
        Me.tableGeneral = CType(MyBase.Tables("General"),GeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral) Is Nothing) Then
                Me.tableGeneral.InitVars
            End If
        End If
        Me.tableDtEspecial34 = CType(MyBase.Tables("DtEspecial34"),DtEspecial34DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial34) Is Nothing) Then
                Me.tableDtEspecial34.InitVars
            End If
        End If
        Me.tableDtEspecial35 = CType(MyBase.Tables("DtEspecial35"),DtEspecial35DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial35) Is Nothing) Then
                Me.tableDtEspecial35.InitVars
            End If
        End If
        Me.tableDtComparativaPLUTic = CType(MyBase.Tables("DtComparativaPLUTic"),DtComparativaPLUTicDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComparativaPLUTic) Is Nothing) Then
                Me.tableDtComparativaPLUTic.InitVars
            End If
        End If
        Me.tableDtEspecial36 = CType(MyBase.Tables("DtEspecial36"),DtEspecial36DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial36) Is Nothing) Then
                Me.tableDtEspecial36.InitVars
            End If
        End If
        Me.tableDtEspecial39 = CType(MyBase.Tables("DtEspecial39"),DtEspecial39DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial39) Is Nothing) Then
                Me.tableDtEspecial39.InitVars
            End If
        End If
        Me.tableDtEspecial40 = CType(MyBase.Tables("DtEspecial40"),DtEspecial40DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial40) Is Nothing) Then
                Me.tableDtEspecial40.InitVars
            End If
        End If
        Me.tableDtEspecial41 = CType(MyBase.Tables("DtEspecial41"),DtEspecial41DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial41) Is Nothing) Then
                Me.tableDtEspecial41.InitVars
            End If
        End If
        Me.tableDtEspecial42 = CType(MyBase.Tables("DtEspecial42"),DtEspecial42DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial42) Is Nothing) Then
                Me.tableDtEspecial42.InitVars
            End If
        End If
        Me.tableDtEspecial44 = CType(MyBase.Tables("DtEspecial44"),DtEspecial44DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial44) Is Nothing) Then
                Me.tableDtEspecial44.InitVars
            End If
        End If
        Me.tableDtEspecial47 = CType(MyBase.Tables("DtEspecial47"),DtEspecial47DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial47) Is Nothing) Then
                Me.tableDtEspecial47.InitVars
            End If
        End If
        Me.tableDtEspecial48 = CType(MyBase.Tables("DtEspecial48"),DtEspecial48DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial48) Is Nothing) Then
                Me.tableDtEspecial48.InitVars
            End If
        End If
        Me.tableDtEspecial47Gestion = CType(MyBase.Tables("DtEspecial47Gestion"),DtEspecial47GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial47Gestion) Is Nothing) Then
                Me.tableDtEspecial47Gestion.InitVars
            End If
        End If
        Me.tableDtEspecial48Gestion = CType(MyBase.Tables("DtEspecial48Gestion"),DtEspecial48GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial48Gestion) Is Nothing) Then
                Me.tableDtEspecial48Gestion.InitVars
            End If
        End If
        Me.tableDtEspecial48Iva = CType(MyBase.Tables("DtEspecial48Iva"),DtEspecial48IvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial48Iva) Is Nothing) Then
                Me.tableDtEspecial48Iva.InitVars
            End If
        End If
        Me.tableDtEspecial48IvaGes = CType(MyBase.Tables("DtEspecial48IvaGes"),DtEspecial48IvaGesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial48IvaGes) Is Nothing) Then
                Me.tableDtEspecial48IvaGes.InitVars
            End If
        End If
        Me.tableDtHoras = CType(MyBase.Tables("DtHoras"),DtHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtHoras) Is Nothing) Then
                Me.tableDtHoras.InitVars
            End If
        End If
        Me.tableDtEspecil57 = CType(MyBase.Tables("DtEspecil57"),DtEspecil57DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecil57) Is Nothing) Then
                Me.tableDtEspecil57.InitVars
            End If
        End If
        Me.tableDtEspecial62 = CType(MyBase.Tables("DtEspecial62"),DtEspecial62DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial62) Is Nothing) Then
                Me.tableDtEspecial62.InitVars
            End If
        End If
        Me.tableDtEspecial62His = CType(MyBase.Tables("DtEspecial62His"),DtEspecial62HisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial62His) Is Nothing) Then
                Me.tableDtEspecial62His.InitVars
            End If
        End If
        Me.tableDtEspecial76 = CType(MyBase.Tables("DtEspecial76"),DtEspecial76DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial76) Is Nothing) Then
                Me.tableDtEspecial76.InitVars
            End If
        End If
        Me.tableDtEspecial81 = CType(MyBase.Tables("DtEspecial81"),DtEspecial81DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial81) Is Nothing) Then
                Me.tableDtEspecial81.InitVars
            End If
        End If
        Me.tableDtEspecial82 = CType(MyBase.Tables("DtEspecial82"),DtEspecial82DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial82) Is Nothing) Then
                Me.tableDtEspecial82.InitVars
            End If
        End If
        Me.tableDtEspecial84 = CType(MyBase.Tables("DtEspecial84"),DtEspecial84DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial84) Is Nothing) Then
                Me.tableDtEspecial84.InitVars
            End If
        End If
        Me.tableDtCaja = CType(MyBase.Tables("DtCaja"),DtCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCaja) Is Nothing) Then
                Me.tableDtCaja.InitVars
            End If
        End If
        Me.tableDTInventario = CType(MyBase.Tables("DTInventario"),DTInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTInventario) Is Nothing) Then
                Me.tableDTInventario.InitVars
            End If
        End If
        Me.tableLineasGestion = CType(MyBase.Tables("LineasGestion"),LineasGestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineasGestion) Is Nothing) Then
                Me.tableLineasGestion.InitVars
            End If
        End If
        Me.tableDtEspecial117 = CType(MyBase.Tables("DtEspecial117"),DtEspecial117DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial117) Is Nothing) Then
                Me.tableDtEspecial117.InitVars
            End If
        End If
        Me.tableDtEspecial125 = CType(MyBase.Tables("DtEspecial125"),DtEspecial125DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial125) Is Nothing) Then
                Me.tableDtEspecial125.InitVars
            End If
        End If
        Me.tableDtEspecial134 = CType(MyBase.Tables("DtEspecial134"),DtEspecial134DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial134) Is Nothing) Then
                Me.tableDtEspecial134.InitVars
            End If
        End If
        Me.tableDtComprasTyC = CType(MyBase.Tables("DtComprasTyC"),DtComprasTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComprasTyC) Is Nothing) Then
                Me.tableDtComprasTyC.InitVars
            End If
        End If
        Me.tableDtStock = CType(MyBase.Tables("DtStock"),DtStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStock) Is Nothing) Then
                Me.tableDtStock.InitVars
            End If
        End If
        Me.tableDtDiasHoras = CType(MyBase.Tables("DtDiasHoras"),DtDiasHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDiasHoras) Is Nothing) Then
                Me.tableDtDiasHoras.InitVars
            End If
        End If
        Me.tableDtEspecial158 = CType(MyBase.Tables("DtEspecial158"),DtEspecial158DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial158) Is Nothing) Then
                Me.tableDtEspecial158.InitVars
            End If
        End If
        Me.tableDtDetalleHoras = CType(MyBase.Tables("DtDetalleHoras"),DtDetalleHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDetalleHoras) Is Nothing) Then
                Me.tableDtDetalleHoras.InitVars
            End If
        End If
        Me.tableDtVentaTyc = CType(MyBase.Tables("DtVentaTyc"),DtVentaTycDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtVentaTyc) Is Nothing) Then
                Me.tableDtVentaTyc.InitVars
            End If
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SpecialBridgeRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialBridgeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SpecialBridgeOneRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialBridgeOneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SalesRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SalesTerminalRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesTerminalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SalesOneRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesOneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special14PosRowChangeEventHandler(ByVal sender As Object, ByVal e As Special14PosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special14ManagementRowChangeEventHandler(ByVal sender As Object, ByVal e As Special14ManagementRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special14MenusRowChangeEventHandler(ByVal sender As Object, ByVal e As Special14MenusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special15RowChangeEventHandler(ByVal sender As Object, ByVal e As Special15RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub CombinedProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As CombinedProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special17RowChangeEventHandler(ByVal sender As Object, ByVal e As Special17RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special18RowChangeEventHandler(ByVal sender As Object, ByVal e As Special18RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special21RowChangeEventHandler(ByVal sender As Object, ByVal e As Special21RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special22RowChangeEventHandler(ByVal sender As Object, ByVal e As Special22RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special23RowChangeEventHandler(ByVal sender As Object, ByVal e As Special23RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special26RowChangeEventHandler(ByVal sender As Object, ByVal e As Special26RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special261RowChangeEventHandler(ByVal sender As Object, ByVal e As Special261RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SpecialSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialSalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SpecialDepartmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialDepartmentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SpecialArticlesRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialArticlesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special32RowChangeEventHandler(ByVal sender As Object, ByVal e As Special32RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DocumentHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentHeaderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special33RowChangeEventHandler(ByVal sender As Object, ByVal e As Special33RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub GeneralRowChangeEventHandler(ByVal sender As Object, ByVal e As GeneralRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special34RowChangeEventHandler(ByVal sender As Object, ByVal e As Special34RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special35RowChangeEventHandler(ByVal sender As Object, ByVal e As Special35RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ComparativePluTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As ComparativePluTicketRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special36RowChangeEventHandler(ByVal sender As Object, ByVal e As Special36RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special39RowChangeEventHandler(ByVal sender As Object, ByVal e As Special39RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special40RowChangeEventHandler(ByVal sender As Object, ByVal e As Special40RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special41RowChangeEventHandler(ByVal sender As Object, ByVal e As Special41RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special42RowChangeEventHandler(ByVal sender As Object, ByVal e As Special42RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special44RowChangeEventHandler(ByVal sender As Object, ByVal e As Special44RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special47RowChangeEventHandler(ByVal sender As Object, ByVal e As Special47RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special48RowChangeEventHandler(ByVal sender As Object, ByVal e As Special48RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special47ManagementRowChangeEventHandler(ByVal sender As Object, ByVal e As Special47ManagementRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special48ManagementRowChangeEventHandler(ByVal sender As Object, ByVal e As Special48ManagementRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special48VatRowChangeEventHandler(ByVal sender As Object, ByVal e As Special48VatRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special48VatManagementRowChangeEventHandler(ByVal sender As Object, ByVal e As Special48VatManagementRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub HoursRowChangeEventHandler(ByVal sender As Object, ByVal e As HoursRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special57RowChangeEventHandler(ByVal sender As Object, ByVal e As Special57RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special62RowChangeEventHandler(ByVal sender As Object, ByVal e As Special62RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special62HistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As Special62HistoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special76RowChangeEventHandler(ByVal sender As Object, ByVal e As Special76RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special81RowChangeEventHandler(ByVal sender As Object, ByVal e As Special81RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special82RowChangeEventHandler(ByVal sender As Object, ByVal e As Special82RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special84RowChangeEventHandler(ByVal sender As Object, ByVal e As Special84RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub CashRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As CashRegisterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ManagementLinesRowChangeEventHandler(ByVal sender As Object, ByVal e As ManagementLinesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special117RowChangeEventHandler(ByVal sender As Object, ByVal e As Special117RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special125RowChangeEventHandler(ByVal sender As Object, ByVal e As Special125RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special134RowChangeEventHandler(ByVal sender As Object, ByVal e As Special134RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub PurchasesTermsRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchasesTermsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StockRowChangeEventHandler(ByVal sender As Object, ByVal e As StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DayHoursRowChangeEventHandler(ByVal sender As Object, ByVal e As DayHoursRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Special158RowChangeEventHandler(ByVal sender As Object, ByVal e As Special158RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub HoursDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As HoursDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SalesTermsRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesTermsRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SpecialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SpecialBridgeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SpecialBridgeOneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SalesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SalesTerminalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SalesOneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special14PosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special14ManagementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special14MenusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special15RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class CombinedProfileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special17RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special18RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special21RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special22RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special23RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special26RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special261RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SpecialSalesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SpecialDepartmentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SpecialArticlesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special32RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DocumentHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special33RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class GeneralRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special34RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special35RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class ComparativePluTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special36RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special39RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special40RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special41RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special42RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special44RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special47RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special48RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special47ManagementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special48ManagementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special48VatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special48VatManagementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class HoursRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special57RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special62RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special62HistoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special76RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special81RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special82RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special84RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class CashRegisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class InventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class ManagementLinesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special117RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special125RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special134RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class PurchasesTermsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class StockRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DayHoursRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Special158RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class HoursDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SalesTermsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
End Class
