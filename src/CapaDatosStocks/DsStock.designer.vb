Option Strict Off
Option Explicit On

Partial Public Class DsStock
    Inherits Global.System.Data.DataSet
    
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
        Dim cln As DsStock = CType(MyBase.Clone,DsStock)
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
            If (Not (ds.Tables("VistaReposicionTyC")) Is Nothing) Then
                MyBase.Tables.Add(New VistaReposicionTyCDataTable(ds.Tables("VistaReposicionTyC")))
            End If
            If (Not (ds.Tables("DTStock")) Is Nothing) Then
                MyBase.Tables.Add(New DTStockDataTable(ds.Tables("DTStock")))
            End If
            If (Not (ds.Tables("DTDesglose")) Is Nothing) Then
                MyBase.Tables.Add(New DTDesgloseDataTable(ds.Tables("DTDesglose")))
            End If
            If (Not (ds.Tables("DTLinAlba")) Is Nothing) Then
                MyBase.Tables.Add(New DTLinAlbaDataTable(ds.Tables("DTLinAlba")))
            End If
            If (Not (ds.Tables("DTTotales")) Is Nothing) Then
                MyBase.Tables.Add(New DTTotalesDataTable(ds.Tables("DTTotales")))
            End If
            If (Not (ds.Tables("DTInventario")) Is Nothing) Then
                MyBase.Tables.Add(New DTInventarioDataTable(ds.Tables("DTInventario")))
            End If
            If (Not (ds.Tables("DTComprobacion")) Is Nothing) Then
                MyBase.Tables.Add(New DTComprobacionDataTable(ds.Tables("DTComprobacion")))
            End If
            If (Not (ds.Tables("DTFabricar")) Is Nothing) Then
                MyBase.Tables.Add(New DTFabricarDataTable(ds.Tables("DTFabricar")))
            End If
            If (Not (ds.Tables("DTRepos")) Is Nothing) Then
                MyBase.Tables.Add(New DTReposDataTable(ds.Tables("DTRepos")))
            End If
            If (Not (ds.Tables("DTStockIni")) Is Nothing) Then
                MyBase.Tables.Add(New DTStockIniDataTable(ds.Tables("DTStockIni")))
            End If
            If (Not (ds.Tables("DTCompraVenta")) Is Nothing) Then
                MyBase.Tables.Add(New DTCompraVentaDataTable(ds.Tables("DTCompraVenta")))
            End If
            If (Not (ds.Tables("DTLisVal")) Is Nothing) Then
                MyBase.Tables.Add(New DTLisValDataTable(ds.Tables("DTLisVal")))
            End If
            If (Not (ds.Tables("DTLisValSin")) Is Nothing) Then
                MyBase.Tables.Add(New DTLisValSinDataTable(ds.Tables("DTLisValSin")))
            End If
            If (Not (ds.Tables("DTValReg")) Is Nothing) Then
                MyBase.Tables.Add(New DTValRegDataTable(ds.Tables("DTValReg")))
            End If
            If (Not (ds.Tables("DTComprasUds")) Is Nothing) Then
                MyBase.Tables.Add(New DTComprasUdsDataTable(ds.Tables("DTComprasUds")))
            End If
            If (Not (ds.Tables("DTBeneficios")) Is Nothing) Then
                MyBase.Tables.Add(New DTBeneficiosDataTable(ds.Tables("DTBeneficios")))
            End If
            If (Not (ds.Tables("DTMinMax")) Is Nothing) Then
                MyBase.Tables.Add(New DTMinMaxDataTable(ds.Tables("DTMinMax")))
            End If
            If (Not (ds.Tables("DTModiPrec")) Is Nothing) Then
                MyBase.Tables.Add(New DTModiPrecDataTable(ds.Tables("DTModiPrec")))
            End If
            If (Not (ds.Tables("DTPrePedidos")) Is Nothing) Then
                MyBase.Tables.Add(New DTPrePedidosDataTable(ds.Tables("DTPrePedidos")))
            End If
            If (Not (ds.Tables("DTLisPC")) Is Nothing) Then
                MyBase.Tables.Add(New DTLisPCDataTable(ds.Tables("DTLisPC")))
            End If
            If (Not (ds.Tables("DTRaster")) Is Nothing) Then
                MyBase.Tables.Add(New DTRasterDataTable(ds.Tables("DTRaster")))
            End If
            If (Not (ds.Tables("DTComprobacionCabe")) Is Nothing) Then
                MyBase.Tables.Add(New DTComprobacionCabeDataTable(ds.Tables("DTComprobacionCabe")))
            End If
            If (Not (ds.Tables("DTAlter")) Is Nothing) Then
                MyBase.Tables.Add(New DTAlterDataTable(ds.Tables("DTAlter")))
            End If
            If (Not (ds.Tables("DTComprobacion_Lineas_TyC")) Is Nothing) Then
                MyBase.Tables.Add(New DTComprobacion_Lineas_TyCDataTable(ds.Tables("DTComprobacion_Lineas_TyC")))
            End If
            If (Not (ds.Tables("DTInventario_TyC")) Is Nothing) Then
                MyBase.Tables.Add(New DTInventario_TyCDataTable(ds.Tables("DTInventario_TyC")))
            End If
            If (Not (ds.Tables("DTASCIITyC")) Is Nothing) Then
                MyBase.Tables.Add(New DTASCIITyCDataTable(ds.Tables("DTASCIITyC")))
            End If
            If (Not (ds.Tables("DTInventarioRaro")) Is Nothing) Then
                MyBase.Tables.Add(New DTInventarioRaroDataTable(ds.Tables("DTInventarioRaro")))
            End If
            If (Not (ds.Tables("DTInventarioEntSal")) Is Nothing) Then
                MyBase.Tables.Add(New DTInventarioEntSalDataTable(ds.Tables("DTInventarioEntSal")))
            End If
            If (Not (ds.Tables("DTCompraVentaEsp")) Is Nothing) Then
                MyBase.Tables.Add(New DTCompraVentaEspDataTable(ds.Tables("DTCompraVentaEsp")))
            End If
            If (Not (ds.Tables("DTCompraVentaInter")) Is Nothing) Then
                MyBase.Tables.Add(New DTCompraVentaInterDataTable(ds.Tables("DTCompraVentaInter")))
            End If
            If (Not (ds.Tables("DTLisVentasDesglosadas")) Is Nothing) Then
                MyBase.Tables.Add(New DTLisVentasDesglosadasDataTable(ds.Tables("DTLisVentasDesglosadas")))
            End If
            If (Not (ds.Tables("DTCV")) Is Nothing) Then
                MyBase.Tables.Add(New DTCVDataTable(ds.Tables("DTCV")))
            End If
            If (Not (ds.Tables("DTMinMaxTycControl")) Is Nothing) Then
                MyBase.Tables.Add(New DTMinMaxTycControlDataTable(ds.Tables("DTMinMaxTycControl")))
            End If
            If (Not (ds.Tables("DTMinMaxDesgloseTyC")) Is Nothing) Then
                MyBase.Tables.Add(New DTMinMaxDesgloseTyCDataTable(ds.Tables("DTMinMaxDesgloseTyC")))
            End If
            If (Not (ds.Tables("DtReposicionTyC")) Is Nothing) Then
                MyBase.Tables.Add(New DtReposicionTyCDataTable(ds.Tables("DtReposicionTyC")))
            End If
            If (Not (ds.Tables("DTProductos")) Is Nothing) Then
                MyBase.Tables.Add(New DTProductosDataTable(ds.Tables("DTProductos")))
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
        Me.tableVistaReposicionTyC = CType(MyBase.Tables("VistaReposicionTyC"),VistaReposicionTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaReposicionTyC) Is Nothing) Then
                Me.tableVistaReposicionTyC.InitVars
            End If
        End If
        Me.tableDTStock = CType(MyBase.Tables("DTStock"),DTStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTStock) Is Nothing) Then
                Me.tableDTStock.InitVars
            End If
        End If
        Me.tableDTDesglose = CType(MyBase.Tables("DTDesglose"),DTDesgloseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTDesglose) Is Nothing) Then
                Me.tableDTDesglose.InitVars
            End If
        End If
        Me.tableDTLinAlba = CType(MyBase.Tables("DTLinAlba"),DTLinAlbaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLinAlba) Is Nothing) Then
                Me.tableDTLinAlba.InitVars
            End If
        End If
        Me.tableDTTotales = CType(MyBase.Tables("DTTotales"),DTTotalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTTotales) Is Nothing) Then
                Me.tableDTTotales.InitVars
            End If
        End If
        Me.tableDTInventario = CType(MyBase.Tables("DTInventario"),DTInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTInventario) Is Nothing) Then
                Me.tableDTInventario.InitVars
            End If
        End If
        Me.tableDTComprobacion = CType(MyBase.Tables("DTComprobacion"),DTComprobacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTComprobacion) Is Nothing) Then
                Me.tableDTComprobacion.InitVars
            End If
        End If
        Me.tableDTFabricar = CType(MyBase.Tables("DTFabricar"),DTFabricarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTFabricar) Is Nothing) Then
                Me.tableDTFabricar.InitVars
            End If
        End If
        Me.tableDTRepos = CType(MyBase.Tables("DTRepos"),DTReposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTRepos) Is Nothing) Then
                Me.tableDTRepos.InitVars
            End If
        End If
        Me.tableDTStockIni = CType(MyBase.Tables("DTStockIni"),DTStockIniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTStockIni) Is Nothing) Then
                Me.tableDTStockIni.InitVars
            End If
        End If
        Me.tableDTCompraVenta = CType(MyBase.Tables("DTCompraVenta"),DTCompraVentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTCompraVenta) Is Nothing) Then
                Me.tableDTCompraVenta.InitVars
            End If
        End If
        Me.tableDTLisVal = CType(MyBase.Tables("DTLisVal"),DTLisValDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLisVal) Is Nothing) Then
                Me.tableDTLisVal.InitVars
            End If
        End If
        Me.tableDTLisValSin = CType(MyBase.Tables("DTLisValSin"),DTLisValSinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLisValSin) Is Nothing) Then
                Me.tableDTLisValSin.InitVars
            End If
        End If
        Me.tableDTValReg = CType(MyBase.Tables("DTValReg"),DTValRegDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTValReg) Is Nothing) Then
                Me.tableDTValReg.InitVars
            End If
        End If
        Me.tableDTComprasUds = CType(MyBase.Tables("DTComprasUds"),DTComprasUdsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTComprasUds) Is Nothing) Then
                Me.tableDTComprasUds.InitVars
            End If
        End If
        Me.tableDTBeneficios = CType(MyBase.Tables("DTBeneficios"),DTBeneficiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTBeneficios) Is Nothing) Then
                Me.tableDTBeneficios.InitVars
            End If
        End If
        Me.tableDTMinMax = CType(MyBase.Tables("DTMinMax"),DTMinMaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTMinMax) Is Nothing) Then
                Me.tableDTMinMax.InitVars
            End If
        End If
        Me.tableDTModiPrec = CType(MyBase.Tables("DTModiPrec"),DTModiPrecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTModiPrec) Is Nothing) Then
                Me.tableDTModiPrec.InitVars
            End If
        End If
        Me.tableDTPrePedidos = CType(MyBase.Tables("DTPrePedidos"),DTPrePedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTPrePedidos) Is Nothing) Then
                Me.tableDTPrePedidos.InitVars
            End If
        End If
        Me.tableDTLisPC = CType(MyBase.Tables("DTLisPC"),DTLisPCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLisPC) Is Nothing) Then
                Me.tableDTLisPC.InitVars
            End If
        End If
        Me.tableDTRaster = CType(MyBase.Tables("DTRaster"),DTRasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTRaster) Is Nothing) Then
                Me.tableDTRaster.InitVars
            End If
        End If
        Me.tableDTComprobacionCabe = CType(MyBase.Tables("DTComprobacionCabe"),DTComprobacionCabeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTComprobacionCabe) Is Nothing) Then
                Me.tableDTComprobacionCabe.InitVars
            End If
        End If
        Me.tableDTAlter = CType(MyBase.Tables("DTAlter"),DTAlterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTAlter) Is Nothing) Then
                Me.tableDTAlter.InitVars
            End If
        End If
        Me.tableDTComprobacion_Lineas_TyC = CType(MyBase.Tables("DTComprobacion_Lineas_TyC"),DTComprobacion_Lineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTComprobacion_Lineas_TyC) Is Nothing) Then
                Me.tableDTComprobacion_Lineas_TyC.InitVars
            End If
        End If
        Me.tableDTInventario_TyC = CType(MyBase.Tables("DTInventario_TyC"),DTInventario_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTInventario_TyC) Is Nothing) Then
                Me.tableDTInventario_TyC.InitVars
            End If
        End If
        Me.tableDTASCIITyC = CType(MyBase.Tables("DTASCIITyC"),DTASCIITyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTASCIITyC) Is Nothing) Then
                Me.tableDTASCIITyC.InitVars
            End If
        End If
        Me.tableDTInventarioRaro = CType(MyBase.Tables("DTInventarioRaro"),DTInventarioRaroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTInventarioRaro) Is Nothing) Then
                Me.tableDTInventarioRaro.InitVars
            End If
        End If
        Me.tableDTInventarioEntSal = CType(MyBase.Tables("DTInventarioEntSal"),DTInventarioEntSalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTInventarioEntSal) Is Nothing) Then
                Me.tableDTInventarioEntSal.InitVars
            End If
        End If
        Me.tableDTCompraVentaEsp = CType(MyBase.Tables("DTCompraVentaEsp"),DTCompraVentaEspDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTCompraVentaEsp) Is Nothing) Then
                Me.tableDTCompraVentaEsp.InitVars
            End If
        End If
        Me.tableDTCompraVentaInter = CType(MyBase.Tables("DTCompraVentaInter"),DTCompraVentaInterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTCompraVentaInter) Is Nothing) Then
                Me.tableDTCompraVentaInter.InitVars
            End If
        End If
        Me.tableDTLisVentasDesglosadas = CType(MyBase.Tables("DTLisVentasDesglosadas"),DTLisVentasDesglosadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLisVentasDesglosadas) Is Nothing) Then
                Me.tableDTLisVentasDesglosadas.InitVars
            End If
        End If
        Me.tableDTCV = CType(MyBase.Tables("DTCV"),DTCVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTCV) Is Nothing) Then
                Me.tableDTCV.InitVars
            End If
        End If
        Me.tableDTMinMaxTycControl = CType(MyBase.Tables("DTMinMaxTycControl"),DTMinMaxTycControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTMinMaxTycControl) Is Nothing) Then
                Me.tableDTMinMaxTycControl.InitVars
            End If
        End If
        Me.tableDTMinMaxDesgloseTyC = CType(MyBase.Tables("DTMinMaxDesgloseTyC"),DTMinMaxDesgloseTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTMinMaxDesgloseTyC) Is Nothing) Then
                Me.tableDTMinMaxDesgloseTyC.InitVars
            End If
        End If
        Me.tableDtReposicionTyC = CType(MyBase.Tables("DtReposicionTyC"),DtReposicionTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtReposicionTyC) Is Nothing) Then
                Me.tableDtReposicionTyC.InitVars
            End If
        End If
        Me.tableDTProductos = CType(MyBase.Tables("DTProductos"),DTProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTProductos) Is Nothing) Then
                Me.tableDTProductos.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsStock"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsStock.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVistaReposicionTyC = New VistaReposicionTyCDataTable()
        MyBase.Tables.Add(Me.tableVistaReposicionTyC)
        Me.tableDTStock = New DTStockDataTable()
        MyBase.Tables.Add(Me.tableDTStock)
        Me.tableDTDesglose = New DTDesgloseDataTable()
        MyBase.Tables.Add(Me.tableDTDesglose)
        Me.tableDTLinAlba = New DTLinAlbaDataTable()
        MyBase.Tables.Add(Me.tableDTLinAlba)
        Me.tableDTTotales = New DTTotalesDataTable()
        MyBase.Tables.Add(Me.tableDTTotales)
        Me.tableDTInventario = New DTInventarioDataTable()
        MyBase.Tables.Add(Me.tableDTInventario)
        Me.tableDTComprobacion = New DTComprobacionDataTable()
        MyBase.Tables.Add(Me.tableDTComprobacion)
        Me.tableDTFabricar = New DTFabricarDataTable()
        MyBase.Tables.Add(Me.tableDTFabricar)
        Me.tableDTRepos = New DTReposDataTable()
        MyBase.Tables.Add(Me.tableDTRepos)
        Me.tableDTStockIni = New DTStockIniDataTable()
        MyBase.Tables.Add(Me.tableDTStockIni)
        Me.tableDTCompraVenta = New DTCompraVentaDataTable()
        MyBase.Tables.Add(Me.tableDTCompraVenta)
        Me.tableDTLisVal = New DTLisValDataTable()
        MyBase.Tables.Add(Me.tableDTLisVal)
        Me.tableDTLisValSin = New DTLisValSinDataTable()
        MyBase.Tables.Add(Me.tableDTLisValSin)
        Me.tableDTValReg = New DTValRegDataTable()
        MyBase.Tables.Add(Me.tableDTValReg)
        Me.tableDTComprasUds = New DTComprasUdsDataTable()
        MyBase.Tables.Add(Me.tableDTComprasUds)
        Me.tableDTBeneficios = New DTBeneficiosDataTable()
        MyBase.Tables.Add(Me.tableDTBeneficios)
        Me.tableDTMinMax = New DTMinMaxDataTable()
        MyBase.Tables.Add(Me.tableDTMinMax)
        Me.tableDTModiPrec = New DTModiPrecDataTable()
        MyBase.Tables.Add(Me.tableDTModiPrec)
        Me.tableDTPrePedidos = New DTPrePedidosDataTable()
        MyBase.Tables.Add(Me.tableDTPrePedidos)
        Me.tableDTLisPC = New DTLisPCDataTable()
        MyBase.Tables.Add(Me.tableDTLisPC)
        Me.tableDTRaster = New DTRasterDataTable()
        MyBase.Tables.Add(Me.tableDTRaster)
        Me.tableDTComprobacionCabe = New DTComprobacionCabeDataTable()
        MyBase.Tables.Add(Me.tableDTComprobacionCabe)
        Me.tableDTAlter = New DTAlterDataTable()
        MyBase.Tables.Add(Me.tableDTAlter)
        Me.tableDTComprobacion_Lineas_TyC = New DTComprobacion_Lineas_TyCDataTable()
        MyBase.Tables.Add(Me.tableDTComprobacion_Lineas_TyC)
        Me.tableDTInventario_TyC = New DTInventario_TyCDataTable()
        MyBase.Tables.Add(Me.tableDTInventario_TyC)
        Me.tableDTASCIITyC = New DTASCIITyCDataTable()
        MyBase.Tables.Add(Me.tableDTASCIITyC)
        Me.tableDTInventarioRaro = New DTInventarioRaroDataTable()
        MyBase.Tables.Add(Me.tableDTInventarioRaro)
        Me.tableDTInventarioEntSal = New DTInventarioEntSalDataTable()
        MyBase.Tables.Add(Me.tableDTInventarioEntSal)
        Me.tableDTCompraVentaEsp = New DTCompraVentaEspDataTable()
        MyBase.Tables.Add(Me.tableDTCompraVentaEsp)
        Me.tableDTCompraVentaInter = New DTCompraVentaInterDataTable()
        MyBase.Tables.Add(Me.tableDTCompraVentaInter)
        Me.tableDTLisVentasDesglosadas = New DTLisVentasDesglosadasDataTable()
        MyBase.Tables.Add(Me.tableDTLisVentasDesglosadas)
        Me.tableDTCV = New DTCVDataTable()
        MyBase.Tables.Add(Me.tableDTCV)
        Me.tableDTMinMaxTycControl = New DTMinMaxTycControlDataTable()
        MyBase.Tables.Add(Me.tableDTMinMaxTycControl)
        Me.tableDTMinMaxDesgloseTyC = New DTMinMaxDesgloseTyCDataTable()
        MyBase.Tables.Add(Me.tableDTMinMaxDesgloseTyC)
        Me.tableDtReposicionTyC = New DtReposicionTyCDataTable()
        MyBase.Tables.Add(Me.tableDtReposicionTyC)
        Me.tableDTProductos = New DTProductosDataTable()
        MyBase.Tables.Add(Me.tableDTProductos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaReposicionTyC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTDesglose() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTLinAlba() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTTotales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTComprobacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTFabricar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTRepos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTStockIni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTCompraVenta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTLisVal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTLisValSin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTValReg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTComprasUds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTBeneficios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTMinMax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTModiPrec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTPrePedidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTLisPC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTRaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTComprobacionCabe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTAlter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTComprobacion_Lineas_TyC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDTInventario_TyC() As Boolean
        Return false
    End Function
    
End Class
