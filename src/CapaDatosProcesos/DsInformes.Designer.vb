<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsInformes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsInformes
    Inherits Global.System.Data.DataSet
    
    Private relationRemesas_Remesas_Lineas As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
            If (Not (ds.Tables("Fp")) Is Nothing) Then
                MyBase.Tables.Add(New FpDataTable(ds.Tables("Fp")))
            End If
            If (Not (ds.Tables("Iva")) Is Nothing) Then
                MyBase.Tables.Add(New IvaDataTable(ds.Tables("Iva")))
            End If
            If (Not (ds.Tables("DeparPlus")) Is Nothing) Then
                MyBase.Tables.Add(New DeparPlusDataTable(ds.Tables("DeparPlus")))
            End If
            If (Not (ds.Tables("General")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralDataTable(ds.Tables("General")))
            End If
            If (Not (ds.Tables("General1")) Is Nothing) Then
                MyBase.Tables.Add(New General1DataTable(ds.Tables("General1")))
            End If
            If (Not (ds.Tables("Presencia")) Is Nothing) Then
                MyBase.Tables.Add(New PresenciaDataTable(ds.Tables("Presencia")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("Remesas")) Is Nothing) Then
                MyBase.Tables.Add(New RemesasDataTable(ds.Tables("Remesas")))
            End If
            If (Not (ds.Tables("Remesas_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Remesas_LineasDataTable(ds.Tables("Remesas_Lineas")))
            End If
            If (Not (ds.Tables("Comisiones")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesDataTable(ds.Tables("Comisiones")))
            End If
            If (Not (ds.Tables("DtNumerico")) Is Nothing) Then
                MyBase.Tables.Add(New DtNumericoDataTable(ds.Tables("DtNumerico")))
            End If
            If (Not (ds.Tables("DtNumerico1")) Is Nothing) Then
                MyBase.Tables.Add(New DtNumerico1DataTable(ds.Tables("DtNumerico1")))
            End If
            If (Not (ds.Tables("DtPlus")) Is Nothing) Then
                MyBase.Tables.Add(New DtPlusDataTable(ds.Tables("DtPlus")))
            End If
            If (Not (ds.Tables("DtDepartamentos")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentosDataTable(ds.Tables("DtDepartamentos")))
            End If
            If (Not (ds.Tables("DtPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New DtPersonalDataTable(ds.Tables("DtPersonal")))
            End If
            If (Not (ds.Tables("DtInvitaciones")) Is Nothing) Then
                MyBase.Tables.Add(New DtInvitacionesDataTable(ds.Tables("DtInvitaciones")))
            End If
            If (Not (ds.Tables("DtEmpleados")) Is Nothing) Then
                MyBase.Tables.Add(New DtEmpleadosDataTable(ds.Tables("DtEmpleados")))
            End If
            If (Not (ds.Tables("DtDepartamentosPlus")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentosPlusDataTable(ds.Tables("DtDepartamentosPlus")))
            End If
            If (Not (ds.Tables("DtMenus")) Is Nothing) Then
                MyBase.Tables.Add(New DtMenusDataTable(ds.Tables("DtMenus")))
            End If
            If (Not (ds.Tables("DtFastfood")) Is Nothing) Then
                MyBase.Tables.Add(New DtFastfoodDataTable(ds.Tables("DtFastfood")))
            End If
            If (Not (ds.Tables("DtDesgloseFF")) Is Nothing) Then
                MyBase.Tables.Add(New DtDesgloseFFDataTable(ds.Tables("DtDesgloseFF")))
            End If
            If (Not (ds.Tables("DtSuplementos")) Is Nothing) Then
                MyBase.Tables.Add(New DtSuplementosDataTable(ds.Tables("DtSuplementos")))
            End If
            If (Not (ds.Tables("DtCombinados")) Is Nothing) Then
                MyBase.Tables.Add(New DtCombinadosDataTable(ds.Tables("DtCombinados")))
            End If
            If (Not (ds.Tables("DtPlusEmpledos")) Is Nothing) Then
                MyBase.Tables.Add(New DtPlusEmpledosDataTable(ds.Tables("DtPlusEmpledos")))
            End If
            If (Not (ds.Tables("DtDocCabe4")) Is Nothing) Then
                MyBase.Tables.Add(New DtDocCabe4DataTable(ds.Tables("DtDocCabe4")))
            End If
            If (Not (ds.Tables("DtMesasInvita")) Is Nothing) Then
                MyBase.Tables.Add(New DtMesasInvitaDataTable(ds.Tables("DtMesasInvita")))
            End If
            If (Not (ds.Tables("DtComisionPLU")) Is Nothing) Then
                MyBase.Tables.Add(New DtComisionPLUDataTable(ds.Tables("DtComisionPLU")))
            End If
            If (Not (ds.Tables("DtComisiones")) Is Nothing) Then
                MyBase.Tables.Add(New DtComisionesDataTable(ds.Tables("DtComisiones")))
            End If
            If (Not (ds.Tables("DtDetalleHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtDetalleHorasDataTable(ds.Tables("DtDetalleHoras")))
            End If
            If (Not (ds.Tables("DtHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtHorasDataTable(ds.Tables("DtHoras")))
            End If
            If (Not (ds.Tables("DtCajon")) Is Nothing) Then
                MyBase.Tables.Add(New DtCajonDataTable(ds.Tables("DtCajon")))
            End If
            If (Not (ds.Tables("DtLiquidacionSdo")) Is Nothing) Then
                MyBase.Tables.Add(New DtLiquidacionSdoDataTable(ds.Tables("DtLiquidacionSdo")))
            End If
            If (Not (ds.Tables("DtRepartidores")) Is Nothing) Then
                MyBase.Tables.Add(New DtRepartidoresDataTable(ds.Tables("DtRepartidores")))
            End If
            If (Not (ds.Tables("DtInvitaMotivo")) Is Nothing) Then
                MyBase.Tables.Add(New DtInvitaMotivoDataTable(ds.Tables("DtInvitaMotivo")))
            End If
            If (Not (ds.Tables("General2")) Is Nothing) Then
                MyBase.Tables.Add(New General2DataTable(ds.Tables("General2")))
            End If
            If (Not (ds.Tables("DtInvitaMotivoAgrupado")) Is Nothing) Then
                MyBase.Tables.Add(New DtInvitaMotivoAgrupadoDataTable(ds.Tables("DtInvitaMotivoAgrupado")))
            End If
            If (Not (ds.Tables("DtAbonosLin")) Is Nothing) Then
                MyBase.Tables.Add(New DtAbonosLinDataTable(ds.Tables("DtAbonosLin")))
            End If
            If (Not (ds.Tables("DtAbonosLineas")) Is Nothing) Then
                MyBase.Tables.Add(New DtAbonosLineasDataTable(ds.Tables("DtAbonosLineas")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("DtDepartamentos1")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentos1DataTable(ds.Tables("DtDepartamentos1")))
            End If
            If (Not (ds.Tables("DtDiferencias")) Is Nothing) Then
                MyBase.Tables.Add(New DtDiferenciasDataTable(ds.Tables("DtDiferencias")))
            End If
            If (Not (ds.Tables("DtComisiones1")) Is Nothing) Then
                MyBase.Tables.Add(New DtComisiones1DataTable(ds.Tables("DtComisiones1")))
            End If
            If (Not (ds.Tables("DtDepartamentosPlus1")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentosPlus1DataTable(ds.Tables("DtDepartamentosPlus1")))
            End If
            If (Not (ds.Tables("Tabla")) Is Nothing) Then
                MyBase.Tables.Add(New TablaDataTable(ds.Tables("Tabla")))
            End If
            If (Not (ds.Tables("PresenciaNocturnas")) Is Nothing) Then
                MyBase.Tables.Add(New PresenciaNocturnasDataTable(ds.Tables("PresenciaNocturnas")))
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
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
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
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Fp")) Is Nothing) Then
                MyBase.Tables.Add(New FpDataTable(ds.Tables("Fp")))
            End If
            If (Not (ds.Tables("Iva")) Is Nothing) Then
                MyBase.Tables.Add(New IvaDataTable(ds.Tables("Iva")))
            End If
            If (Not (ds.Tables("DeparPlus")) Is Nothing) Then
                MyBase.Tables.Add(New DeparPlusDataTable(ds.Tables("DeparPlus")))
            End If
            If (Not (ds.Tables("General")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralDataTable(ds.Tables("General")))
            End If
            If (Not (ds.Tables("General1")) Is Nothing) Then
                MyBase.Tables.Add(New General1DataTable(ds.Tables("General1")))
            End If
            If (Not (ds.Tables("Presencia")) Is Nothing) Then
                MyBase.Tables.Add(New PresenciaDataTable(ds.Tables("Presencia")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("Remesas")) Is Nothing) Then
                MyBase.Tables.Add(New RemesasDataTable(ds.Tables("Remesas")))
            End If
            If (Not (ds.Tables("Remesas_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Remesas_LineasDataTable(ds.Tables("Remesas_Lineas")))
            End If
            If (Not (ds.Tables("Comisiones")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesDataTable(ds.Tables("Comisiones")))
            End If
            If (Not (ds.Tables("DtNumerico")) Is Nothing) Then
                MyBase.Tables.Add(New DtNumericoDataTable(ds.Tables("DtNumerico")))
            End If
            If (Not (ds.Tables("DtNumerico1")) Is Nothing) Then
                MyBase.Tables.Add(New DtNumerico1DataTable(ds.Tables("DtNumerico1")))
            End If
            If (Not (ds.Tables("DtPlus")) Is Nothing) Then
                MyBase.Tables.Add(New DtPlusDataTable(ds.Tables("DtPlus")))
            End If
            If (Not (ds.Tables("DtDepartamentos")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentosDataTable(ds.Tables("DtDepartamentos")))
            End If
            If (Not (ds.Tables("DtPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New DtPersonalDataTable(ds.Tables("DtPersonal")))
            End If
            If (Not (ds.Tables("DtInvitaciones")) Is Nothing) Then
                MyBase.Tables.Add(New DtInvitacionesDataTable(ds.Tables("DtInvitaciones")))
            End If
            If (Not (ds.Tables("DtEmpleados")) Is Nothing) Then
                MyBase.Tables.Add(New DtEmpleadosDataTable(ds.Tables("DtEmpleados")))
            End If
            If (Not (ds.Tables("DtDepartamentosPlus")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentosPlusDataTable(ds.Tables("DtDepartamentosPlus")))
            End If
            If (Not (ds.Tables("DtMenus")) Is Nothing) Then
                MyBase.Tables.Add(New DtMenusDataTable(ds.Tables("DtMenus")))
            End If
            If (Not (ds.Tables("DtFastfood")) Is Nothing) Then
                MyBase.Tables.Add(New DtFastfoodDataTable(ds.Tables("DtFastfood")))
            End If
            If (Not (ds.Tables("DtDesgloseFF")) Is Nothing) Then
                MyBase.Tables.Add(New DtDesgloseFFDataTable(ds.Tables("DtDesgloseFF")))
            End If
            If (Not (ds.Tables("DtSuplementos")) Is Nothing) Then
                MyBase.Tables.Add(New DtSuplementosDataTable(ds.Tables("DtSuplementos")))
            End If
            If (Not (ds.Tables("DtCombinados")) Is Nothing) Then
                MyBase.Tables.Add(New DtCombinadosDataTable(ds.Tables("DtCombinados")))
            End If
            If (Not (ds.Tables("DtPlusEmpledos")) Is Nothing) Then
                MyBase.Tables.Add(New DtPlusEmpledosDataTable(ds.Tables("DtPlusEmpledos")))
            End If
            If (Not (ds.Tables("DtDocCabe4")) Is Nothing) Then
                MyBase.Tables.Add(New DtDocCabe4DataTable(ds.Tables("DtDocCabe4")))
            End If
            If (Not (ds.Tables("DtMesasInvita")) Is Nothing) Then
                MyBase.Tables.Add(New DtMesasInvitaDataTable(ds.Tables("DtMesasInvita")))
            End If
            If (Not (ds.Tables("DtComisionPLU")) Is Nothing) Then
                MyBase.Tables.Add(New DtComisionPLUDataTable(ds.Tables("DtComisionPLU")))
            End If
            If (Not (ds.Tables("DtComisiones")) Is Nothing) Then
                MyBase.Tables.Add(New DtComisionesDataTable(ds.Tables("DtComisiones")))
            End If
            If (Not (ds.Tables("DtDetalleHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtDetalleHorasDataTable(ds.Tables("DtDetalleHoras")))
            End If
            If (Not (ds.Tables("DtHoras")) Is Nothing) Then
                MyBase.Tables.Add(New DtHorasDataTable(ds.Tables("DtHoras")))
            End If
            If (Not (ds.Tables("DtCajon")) Is Nothing) Then
                MyBase.Tables.Add(New DtCajonDataTable(ds.Tables("DtCajon")))
            End If
            If (Not (ds.Tables("DtLiquidacionSdo")) Is Nothing) Then
                MyBase.Tables.Add(New DtLiquidacionSdoDataTable(ds.Tables("DtLiquidacionSdo")))
            End If
            If (Not (ds.Tables("DtRepartidores")) Is Nothing) Then
                MyBase.Tables.Add(New DtRepartidoresDataTable(ds.Tables("DtRepartidores")))
            End If
            If (Not (ds.Tables("DtInvitaMotivo")) Is Nothing) Then
                MyBase.Tables.Add(New DtInvitaMotivoDataTable(ds.Tables("DtInvitaMotivo")))
            End If
            If (Not (ds.Tables("General2")) Is Nothing) Then
                MyBase.Tables.Add(New General2DataTable(ds.Tables("General2")))
            End If
            If (Not (ds.Tables("DtInvitaMotivoAgrupado")) Is Nothing) Then
                MyBase.Tables.Add(New DtInvitaMotivoAgrupadoDataTable(ds.Tables("DtInvitaMotivoAgrupado")))
            End If
            If (Not (ds.Tables("DtAbonosLin")) Is Nothing) Then
                MyBase.Tables.Add(New DtAbonosLinDataTable(ds.Tables("DtAbonosLin")))
            End If
            If (Not (ds.Tables("DtAbonosLineas")) Is Nothing) Then
                MyBase.Tables.Add(New DtAbonosLineasDataTable(ds.Tables("DtAbonosLineas")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("DtDepartamentos1")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentos1DataTable(ds.Tables("DtDepartamentos1")))
            End If
            If (Not (ds.Tables("DtDiferencias")) Is Nothing) Then
                MyBase.Tables.Add(New DtDiferenciasDataTable(ds.Tables("DtDiferencias")))
            End If
            If (Not (ds.Tables("DtComisiones1")) Is Nothing) Then
                MyBase.Tables.Add(New DtComisiones1DataTable(ds.Tables("DtComisiones1")))
            End If
            If (Not (ds.Tables("DtDepartamentosPlus1")) Is Nothing) Then
                MyBase.Tables.Add(New DtDepartamentosPlus1DataTable(ds.Tables("DtDepartamentosPlus1")))
            End If
            If (Not (ds.Tables("Tabla")) Is Nothing) Then
                MyBase.Tables.Add(New TablaDataTable(ds.Tables("Tabla")))
            End If
            If (Not (ds.Tables("PresenciaNocturnas")) Is Nothing) Then
                MyBase.Tables.Add(New PresenciaNocturnasDataTable(ds.Tables("PresenciaNocturnas")))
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
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFp = CType(MyBase.Tables("Fp"),FpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFp) Is Nothing) Then
                Me.tableFp.InitVars
            End If
        End If
        Me.tableIva = CType(MyBase.Tables("Iva"),IvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIva) Is Nothing) Then
                Me.tableIva.InitVars
            End If
        End If
        Me.tableDeparPlus = CType(MyBase.Tables("DeparPlus"),DeparPlusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeparPlus) Is Nothing) Then
                Me.tableDeparPlus.InitVars
            End If
        End If
        Me.tableGeneral = CType(MyBase.Tables("General"),GeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral) Is Nothing) Then
                Me.tableGeneral.InitVars
            End If
        End If
        Me.tableGeneral1 = CType(MyBase.Tables("General1"),General1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral1) Is Nothing) Then
                Me.tableGeneral1.InitVars
            End If
        End If
        Me.tablePresencia = CType(MyBase.Tables("Presencia"),PresenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePresencia) Is Nothing) Then
                Me.tablePresencia.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableRemesas = CType(MyBase.Tables("Remesas"),RemesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemesas) Is Nothing) Then
                Me.tableRemesas.InitVars
            End If
        End If
        Me.tableRemesas_Lineas = CType(MyBase.Tables("Remesas_Lineas"),Remesas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemesas_Lineas) Is Nothing) Then
                Me.tableRemesas_Lineas.InitVars
            End If
        End If
        Me.tableComisiones = CType(MyBase.Tables("Comisiones"),ComisionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComisiones) Is Nothing) Then
                Me.tableComisiones.InitVars
            End If
        End If
        Me.tableDtNumerico = CType(MyBase.Tables("DtNumerico"),DtNumericoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtNumerico) Is Nothing) Then
                Me.tableDtNumerico.InitVars
            End If
        End If
        Me.tableDtNumerico1 = CType(MyBase.Tables("DtNumerico1"),DtNumerico1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtNumerico1) Is Nothing) Then
                Me.tableDtNumerico1.InitVars
            End If
        End If
        Me.tableDtPlus = CType(MyBase.Tables("DtPlus"),DtPlusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPlus) Is Nothing) Then
                Me.tableDtPlus.InitVars
            End If
        End If
        Me.tableDtDepartamentos = CType(MyBase.Tables("DtDepartamentos"),DtDepartamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDepartamentos) Is Nothing) Then
                Me.tableDtDepartamentos.InitVars
            End If
        End If
        Me.tableDtPersonal = CType(MyBase.Tables("DtPersonal"),DtPersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPersonal) Is Nothing) Then
                Me.tableDtPersonal.InitVars
            End If
        End If
        Me.tableDtInvitaciones = CType(MyBase.Tables("DtInvitaciones"),DtInvitacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtInvitaciones) Is Nothing) Then
                Me.tableDtInvitaciones.InitVars
            End If
        End If
        Me.tableDtEmpleados = CType(MyBase.Tables("DtEmpleados"),DtEmpleadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEmpleados) Is Nothing) Then
                Me.tableDtEmpleados.InitVars
            End If
        End If
        Me.tableDtDepartamentosPlus = CType(MyBase.Tables("DtDepartamentosPlus"),DtDepartamentosPlusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDepartamentosPlus) Is Nothing) Then
                Me.tableDtDepartamentosPlus.InitVars
            End If
        End If
        Me.tableDtMenus = CType(MyBase.Tables("DtMenus"),DtMenusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtMenus) Is Nothing) Then
                Me.tableDtMenus.InitVars
            End If
        End If
        Me.tableDtFastfood = CType(MyBase.Tables("DtFastfood"),DtFastfoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFastfood) Is Nothing) Then
                Me.tableDtFastfood.InitVars
            End If
        End If
        Me.tableDtDesgloseFF = CType(MyBase.Tables("DtDesgloseFF"),DtDesgloseFFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDesgloseFF) Is Nothing) Then
                Me.tableDtDesgloseFF.InitVars
            End If
        End If
        Me.tableDtSuplementos = CType(MyBase.Tables("DtSuplementos"),DtSuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSuplementos) Is Nothing) Then
                Me.tableDtSuplementos.InitVars
            End If
        End If
        Me.tableDtCombinados = CType(MyBase.Tables("DtCombinados"),DtCombinadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCombinados) Is Nothing) Then
                Me.tableDtCombinados.InitVars
            End If
        End If
        Me.tableDtPlusEmpledos = CType(MyBase.Tables("DtPlusEmpledos"),DtPlusEmpledosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPlusEmpledos) Is Nothing) Then
                Me.tableDtPlusEmpledos.InitVars
            End If
        End If
        Me.tableDtDocCabe4 = CType(MyBase.Tables("DtDocCabe4"),DtDocCabe4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe4) Is Nothing) Then
                Me.tableDtDocCabe4.InitVars
            End If
        End If
        Me.tableDtMesasInvita = CType(MyBase.Tables("DtMesasInvita"),DtMesasInvitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtMesasInvita) Is Nothing) Then
                Me.tableDtMesasInvita.InitVars
            End If
        End If
        Me.tableDtComisionPLU = CType(MyBase.Tables("DtComisionPLU"),DtComisionPLUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComisionPLU) Is Nothing) Then
                Me.tableDtComisionPLU.InitVars
            End If
        End If
        Me.tableDtComisiones = CType(MyBase.Tables("DtComisiones"),DtComisionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComisiones) Is Nothing) Then
                Me.tableDtComisiones.InitVars
            End If
        End If
        Me.tableDtDetalleHoras = CType(MyBase.Tables("DtDetalleHoras"),DtDetalleHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDetalleHoras) Is Nothing) Then
                Me.tableDtDetalleHoras.InitVars
            End If
        End If
        Me.tableDtHoras = CType(MyBase.Tables("DtHoras"),DtHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtHoras) Is Nothing) Then
                Me.tableDtHoras.InitVars
            End If
        End If
        Me.tableDtCajon = CType(MyBase.Tables("DtCajon"),DtCajonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCajon) Is Nothing) Then
                Me.tableDtCajon.InitVars
            End If
        End If
        Me.tableDtLiquidacionSdo = CType(MyBase.Tables("DtLiquidacionSdo"),DtLiquidacionSdoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLiquidacionSdo) Is Nothing) Then
                Me.tableDtLiquidacionSdo.InitVars
            End If
        End If
        Me.tableDtRepartidores = CType(MyBase.Tables("DtRepartidores"),DtRepartidoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtRepartidores) Is Nothing) Then
                Me.tableDtRepartidores.InitVars
            End If
        End If
        Me.tableDtInvitaMotivo = CType(MyBase.Tables("DtInvitaMotivo"),DtInvitaMotivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtInvitaMotivo) Is Nothing) Then
                Me.tableDtInvitaMotivo.InitVars
            End If
        End If
        Me.tableGeneral2 = CType(MyBase.Tables("General2"),General2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral2) Is Nothing) Then
                Me.tableGeneral2.InitVars
            End If
        End If
        Me.tableDtInvitaMotivoAgrupado = CType(MyBase.Tables("DtInvitaMotivoAgrupado"),DtInvitaMotivoAgrupadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtInvitaMotivoAgrupado) Is Nothing) Then
                Me.tableDtInvitaMotivoAgrupado.InitVars
            End If
        End If
        Me.tableDtAbonosLin = CType(MyBase.Tables("DtAbonosLin"),DtAbonosLinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAbonosLin) Is Nothing) Then
                Me.tableDtAbonosLin.InitVars
            End If
        End If
        Me.tableDtAbonosLineas = CType(MyBase.Tables("DtAbonosLineas"),DtAbonosLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAbonosLineas) Is Nothing) Then
                Me.tableDtAbonosLineas.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
        Me.tableDtDepartamentos1 = CType(MyBase.Tables("DtDepartamentos1"),DtDepartamentos1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDepartamentos1) Is Nothing) Then
                Me.tableDtDepartamentos1.InitVars
            End If
        End If
        Me.tableDtDiferencias = CType(MyBase.Tables("DtDiferencias"),DtDiferenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDiferencias) Is Nothing) Then
                Me.tableDtDiferencias.InitVars
            End If
        End If
        Me.tableDtComisiones1 = CType(MyBase.Tables("DtComisiones1"),DtComisiones1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComisiones1) Is Nothing) Then
                Me.tableDtComisiones1.InitVars
            End If
        End If
        Me.tableDtDepartamentosPlus1 = CType(MyBase.Tables("DtDepartamentosPlus1"),DtDepartamentosPlus1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDepartamentosPlus1) Is Nothing) Then
                Me.tableDtDepartamentosPlus1.InitVars
            End If
        End If
        Me.tableTabla = CType(MyBase.Tables("Tabla"),TablaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabla) Is Nothing) Then
                Me.tableTabla.InitVars
            End If
        End If
        Me.tablePresenciaNocturnas = CType(MyBase.Tables("PresenciaNocturnas"),PresenciaNocturnasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePresenciaNocturnas) Is Nothing) Then
                Me.tablePresenciaNocturnas.InitVars
            End If
        End If
        Me.relationRemesas_Remesas_Lineas = Me.Relations("Remesas_Remesas_Lineas")
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub FpRowChangeEventHandler(ByVal sender As Object, ByVal e As FpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub IvaRowChangeEventHandler(ByVal sender As Object, ByVal e As IvaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DeparPlusRowChangeEventHandler(ByVal sender As Object, ByVal e As DeparPlusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub GeneralRowChangeEventHandler(ByVal sender As Object, ByVal e As GeneralRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub General1RowChangeEventHandler(ByVal sender As Object, ByVal e As General1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub PresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As PresenciaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RemesasRowChangeEventHandler(ByVal sender As Object, ByVal e As RemesasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Remesas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_LineasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ComisionesRowChangeEventHandler(ByVal sender As Object, ByVal e As ComisionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtNumericoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtNumericoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtNumerico1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtNumerico1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtPlusRowChangeEventHandler(ByVal sender As Object, ByVal e As DtPlusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtDepartamentosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDepartamentosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtPersonalRowChangeEventHandler(ByVal sender As Object, ByVal e As DtPersonalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtInvitacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtInvitacionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtEmpleadosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtEmpleadosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtDepartamentosPlusRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDepartamentosPlusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class FpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class IvaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DeparPlusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class GeneralRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class General1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class PresenciaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class RemesasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class Remesas_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class ComisionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtNumericoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtNumerico1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtPlusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDepartamentosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtPersonalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtInvitacionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtEmpleadosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDepartamentosPlusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtMenusRowChangeEventHandler(ByVal sender As Object, ByVal e As DtMenusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtFastfoodRowChangeEventHandler(ByVal sender As Object, ByVal e As DtFastfoodRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtDesgloseFFRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDesgloseFFRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtSuplementosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSuplementosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtCombinadosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCombinadosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtPlusEmpledosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtPlusEmpledosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtDocCabe4RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe4RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtMesasInvitaRowChangeEventHandler(ByVal sender As Object, ByVal e As DtMesasInvitaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtComisionPLURowChangeEventHandler(ByVal sender As Object, ByVal e As DtComisionPLURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtComisionesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtComisionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtDetalleHorasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDetalleHorasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtHorasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtHorasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtCajonRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCajonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtLiquidacionSdoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtLiquidacionSdoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtRepartidoresRowChangeEventHandler(ByVal sender As Object, ByVal e As DtRepartidoresRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtInvitaMotivoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtInvitaMotivoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub General2RowChangeEventHandler(ByVal sender As Object, ByVal e As General2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtInvitaMotivoAgrupadoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtInvitaMotivoAgrupadoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtAbonosLinRowChangeEventHandler(ByVal sender As Object, ByVal e As DtAbonosLinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtAbonosLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtAbonosLineasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DataTable2RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtDepartamentos1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDepartamentos1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtDiferenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDiferenciasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtComisiones1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtComisiones1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub DtDepartamentosPlus1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDepartamentosPlus1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub TablaRowChangeEventHandler(ByVal sender As Object, ByVal e As TablaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Delegate Sub PresenciaNocturnasRowChangeEventHandler(ByVal sender As Object, ByVal e As PresenciaNocturnasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtMenusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtFastfoodRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDesgloseFFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtSuplementosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtCombinadosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtPlusEmpledosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDocCabe4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtMesasInvitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtComisionPLURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtComisionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDetalleHorasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtHorasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtCajonRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtLiquidacionSdoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtRepartidoresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtInvitaMotivoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class General2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtInvitaMotivoAgrupadoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtAbonosLinRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtAbonosLineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DataTable2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDepartamentos1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDiferenciasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtComisiones1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class DtDepartamentosPlus1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class TablaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  
    Public Class PresenciaNocturnasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowAction As Global.System.Data.DataRowAction
    End Class
    
End Class
