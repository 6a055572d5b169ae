Option Strict Off
Option Explicit On

Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsDocumentos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDocumentos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVistaVentasTpvTyc = New VistaVentasTpvTycDataTable()
        MyBase.Tables.Add(Me.tableVistaVentasTpvTyc)
        Me.tableVistaVentasTicketsTyC = New VistaVentasTicketsTyCDataTable()
        MyBase.Tables.Add(Me.tableVistaVentasTicketsTyC)
        Me.tableDocumentos_Cabecera = New Documentos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Cabecera)
        Me.tableDocumentos_Lineas = New Documentos_LineasDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Lineas)
        Me.tableDocumentos_Fastfood = New Documentos_FastfoodDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Fastfood)
        Me.tableDocumentos_LotesNSerie = New Documentos_LotesNSerieDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_LotesNSerie)
        Me.tableDocumentos_Menus = New Documentos_MenusDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Menus)
        Me.tableDocumentos_Suplementos = New Documentos_SuplementosDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Suplementos)
        Me.tableDocumentos_Packs = New Documentos_PacksDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Packs)
        Me.tableSubLineasAlbaran = New SubLineasAlbaranDataTable()
        MyBase.Tables.Add(Me.tableSubLineasAlbaran)
        Me.tableDocLinTyCImpresionAux = New DocLinTyCImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocLinTyCImpresionAux)
        Me.tableDocImpresionAux = New DocImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocImpresionAux)
        Me.tableDocumentos_Tratamientos = New Documentos_TratamientosDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Tratamientos)
        Me.tableSubLineasVisuales = New SubLineasVisualesDataTable()
        MyBase.Tables.Add(Me.tableSubLineasVisuales)
        Me.tableVistaConsumosClientesTPV = New VistaConsumosClientesTPVDataTable()
        MyBase.Tables.Add(Me.tableVistaConsumosClientesTPV)
        Me.tableVistaConsumosClientesRP = New VistaConsumosClientesRPDataTable()
        MyBase.Tables.Add(Me.tableVistaConsumosClientesRP)
        Me.tableVistaInformesVenta = New VistaInformesVentaDataTable()
        MyBase.Tables.Add(Me.tableVistaInformesVenta)
        Me.tableVistaListadoEspecial7 = New VistaListadoEspecial7DataTable()
        MyBase.Tables.Add(Me.tableVistaListadoEspecial7)
        Me.tableVistaDocRemesasHosSEPA = New VistaDocRemesasHosSEPADataTable()
        MyBase.Tables.Add(Me.tableVistaDocRemesasHosSEPA)
        Me.tableDocumentos_Pagos = New Documentos_PagosDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Pagos)
        Me.tableDocPagosImpresionAux = New DocPagosImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocPagosImpresionAux)
        Me.tableCodigoCompuestoCalculado = New CodigoCompuestoCalculadoDataTable()
        MyBase.Tables.Add(Me.tableCodigoCompuestoCalculado)
        Me.tableUltimoDocumento = New UltimoDocumentoDataTable()
        MyBase.Tables.Add(Me.tableUltimoDocumento)
        Me.tableDocumentos_NSerieImpresionAux = New Documentos_NSerieImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_NSerieImpresionAux)
        Me.tableDocumentos_LotesImpresionAux = New Documentos_LotesImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_LotesImpresionAux)
        Me.tableDocImpresionAux_Propinas = New DocImpresionAux_PropinasDataTable()
        MyBase.Tables.Add(Me.tableDocImpresionAux_Propinas)
        Me.tableDtCobrosAlbaranes = New DtCobrosAlbaranesDataTable()
        MyBase.Tables.Add(Me.tableDtCobrosAlbaranes)
        Me.relationFK_Documentos_Fastfood_Documentos_Lineas = New Global.System.Data.DataRelation("FK_Documentos_Fastfood_Documentos_Lineas", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Fastfood.SerieColumn, Me.tableDocumentos_Fastfood.NumeroColumn, Me.tableDocumentos_Fastfood.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Fastfood_Documentos_Lineas)
        Me.relationFK_Documentos_LotesNSerie_Documentos_Lineas = New Global.System.Data.DataRelation("FK_Documentos_LotesNSerie_Documentos_Lineas", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_LotesNSerie.SerieColumn, Me.tableDocumentos_LotesNSerie.NumeroColumn, Me.tableDocumentos_LotesNSerie.LineaColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_LotesNSerie_Documentos_Lineas)
        Me.relationFK_Documentos_Menus_Documentos_Lineas = New Global.System.Data.DataRelation("FK_Documentos_Menus_Documentos_Lineas", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Menus.SerieColumn, Me.tableDocumentos_Menus.NumeroColumn, Me.tableDocumentos_Menus.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Menus_Documentos_Lineas)
        Me.relationFK_Documentos_Suplementos_Documentos_Lineas = New Global.System.Data.DataRelation("FK_Documentos_Suplementos_Documentos_Lineas", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Suplementos.SerieColumn, Me.tableDocumentos_Suplementos.NumeroColumn, Me.tableDocumentos_Suplementos.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Suplementos_Documentos_Lineas)
        Me.relationFK_Documentos_Packs_Documentos_Lineas = New Global.System.Data.DataRelation("FK_Documentos_Packs_Documentos_Lineas", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Packs.SerieColumn, Me.tableDocumentos_Packs.NumeroColumn, Me.tableDocumentos_Packs.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Packs_Documentos_Lineas)
        Me.relationFK_Documentos_Tratamientos_Documentos_Lineas = New Global.System.Data.DataRelation("FK_Documentos_Tratamientos_Documentos_Lineas", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Tratamientos.SerieColumn, Me.tableDocumentos_Tratamientos.NumeroColumn, Me.tableDocumentos_Tratamientos.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Tratamientos_Documentos_Lineas)
        Me.relationFK_Documentos_Fastfood_Documentos_Lineas1 = New Global.System.Data.DataRelation("FK_Documentos_Fastfood_Documentos_Lineas1", New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Fastfood.SerieColumn, Me.tableDocumentos_Fastfood.NumeroColumn, Me.tableDocumentos_Fastfood.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Fastfood_Documentos_Lineas1)
        Me.relationFK_Documentos_LotesNSerie_Documentos_Lineas1 = New Global.System.Data.DataRelation("FK_Documentos_LotesNSerie_Documentos_Lineas1", New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_LotesNSerie.SerieColumn, Me.tableDocumentos_LotesNSerie.NumeroColumn, Me.tableDocumentos_LotesNSerie.LineaColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_LotesNSerie_Documentos_Lineas1)
        Me.relationFK_Documentos_Menus_Documentos_Lineas1 = New Global.System.Data.DataRelation("FK_Documentos_Menus_Documentos_Lineas1", New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Menus.SerieColumn, Me.tableDocumentos_Menus.NumeroColumn, Me.tableDocumentos_Menus.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Menus_Documentos_Lineas1)
        Me.relationFK_Documentos_Suplementos_Documentos_Lineas1 = New Global.System.Data.DataRelation("FK_Documentos_Suplementos_Documentos_Lineas1", New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Suplementos.SerieColumn, Me.tableDocumentos_Suplementos.NumeroColumn, Me.tableDocumentos_Suplementos.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Suplementos_Documentos_Lineas1)
        Me.relationFK_Documentos_Packs_Documentos_Lineas1 = New Global.System.Data.DataRelation("FK_Documentos_Packs_Documentos_Lineas1", New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Packs.SerieColumn, Me.tableDocumentos_Packs.NumeroColumn, Me.tableDocumentos_Packs.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Packs_Documentos_Lineas1)
        Me.relationFK_Documentos_Tratamientos_Documentos_Lineas1 = New Global.System.Data.DataRelation("FK_Documentos_Tratamientos_Documentos_Lineas1", New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Tratamientos.SerieColumn, Me.tableDocumentos_Tratamientos.NumeroColumn, Me.tableDocumentos_Tratamientos.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Tratamientos_Documentos_Lineas1)
        Me.relationSubLineasAlbaran_Documentos_Packs = New Global.System.Data.DataRelation("SubLineasAlbaran_Documentos_Packs", New Global.System.Data.DataColumn() {Me.tableSubLineasAlbaran.SerieColumn, Me.tableSubLineasAlbaran.NumeroColumn, Me.tableSubLineasAlbaran.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Packs.SerieColumn, Me.tableDocumentos_Packs.NumeroColumn, Me.tableDocumentos_Packs.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationSubLineasAlbaran_Documentos_Packs)
        Me.relationDocumentos_Lineas_SubLineasAlbaran = New Global.System.Data.DataRelation("Documentos_Lineas_SubLineasAlbaran", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.Serie_AlbaranColumn, Me.tableDocumentos_Lineas.Num_AlbaranColumn, Me.tableDocumentos_Lineas.IVAColumn}, New Global.System.Data.DataColumn() {Me.tableSubLineasAlbaran.SerieColumn, Me.tableSubLineasAlbaran.NumeroColumn, Me.tableSubLineasAlbaran.IVAColumn}, false)
        Me.Relations.Add(Me.relationDocumentos_Lineas_SubLineasAlbaran)
        Me.relationSubLineasAlbaran_Documentos_Suplementos = New Global.System.Data.DataRelation("SubLineasAlbaran_Documentos_Suplementos", New Global.System.Data.DataColumn() {Me.tableSubLineasAlbaran.SerieColumn, Me.tableSubLineasAlbaran.NumeroColumn, Me.tableSubLineasAlbaran.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Suplementos.SerieColumn, Me.tableDocumentos_Suplementos.NumeroColumn, Me.tableDocumentos_Suplementos.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationSubLineasAlbaran_Documentos_Suplementos)
        Me.relationSubLineasAlbaran_Documentos_Menus = New Global.System.Data.DataRelation("SubLineasAlbaran_Documentos_Menus", New Global.System.Data.DataColumn() {Me.tableSubLineasAlbaran.SerieColumn, Me.tableSubLineasAlbaran.NumeroColumn, Me.tableSubLineasAlbaran.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Menus.SerieColumn, Me.tableDocumentos_Menus.NumeroColumn, Me.tableDocumentos_Menus.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationSubLineasAlbaran_Documentos_Menus)
        Me.relationSubLineasAlbaran_Documentos_Fastfood = New Global.System.Data.DataRelation("SubLineasAlbaran_Documentos_Fastfood", New Global.System.Data.DataColumn() {Me.tableSubLineasAlbaran.SerieColumn, Me.tableSubLineasAlbaran.NumeroColumn, Me.tableSubLineasAlbaran.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Fastfood.SerieColumn, Me.tableDocumentos_Fastfood.NumeroColumn, Me.tableDocumentos_Fastfood.Linea_DocumentosColumn}, false)
        Me.Relations.Add(Me.relationSubLineasAlbaran_Documentos_Fastfood)
        Me.relationFK_Documentos_Lineas_Documentos_Cabecera = New Global.System.Data.DataRelation("FK_Documentos_Lineas_Documentos_Cabecera", New Global.System.Data.DataColumn() {Me.tableDocumentos_Cabecera.SerieColumn, Me.tableDocumentos_Cabecera.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Lineas_Documentos_Cabecera)
        Me.relationFK_Documentos_Lineas_Documentos_Cabecera1 = New Global.System.Data.DataRelation("FK_Documentos_Lineas_Documentos_Cabecera1", New Global.System.Data.DataColumn() {Me.tableDocumentos_Cabecera.SerieColumn, Me.tableDocumentos_Cabecera.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn}, false)
        Me.Relations.Add(Me.relationFK_Documentos_Lineas_Documentos_Cabecera1)
        Me.relationDocumentos_Lineas_SubLineasVisuales = New Global.System.Data.DataRelation("Documentos_Lineas_SubLineasVisuales", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.Serie_AlbaranColumn, Me.tableDocumentos_Lineas.Num_AlbaranColumn, Me.tableDocumentos_Lineas.IVAColumn}, New Global.System.Data.DataColumn() {Me.tableSubLineasVisuales.SerieColumn, Me.tableSubLineasVisuales.NumeroColumn, Me.tableSubLineasVisuales.IVAColumn}, false)
        Me.Relations.Add(Me.relationDocumentos_Lineas_SubLineasVisuales)
        Me.relationDocumentos_Lineas_Documentos_NSerieImpresionAux = New Global.System.Data.DataRelation("Documentos_Lineas_Documentos_NSerieImpresionAux", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_NSerieImpresionAux.SerieColumn, Me.tableDocumentos_NSerieImpresionAux.NumeroColumn, Me.tableDocumentos_NSerieImpresionAux.LineaColumn}, false)
        Me.Relations.Add(Me.relationDocumentos_Lineas_Documentos_NSerieImpresionAux)
        Me.relationDocumentos_Lineas_Documentos_LotesImpresionAux = New Global.System.Data.DataRelation("Documentos_Lineas_Documentos_LotesImpresionAux", New Global.System.Data.DataColumn() {Me.tableDocumentos_Lineas.SerieColumn, Me.tableDocumentos_Lineas.NumeroColumn, Me.tableDocumentos_Lineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_LotesImpresionAux.SerieColumn, Me.tableDocumentos_LotesImpresionAux.NumeroColumn, Me.tableDocumentos_LotesImpresionAux.LineaColumn}, false)
        Me.Relations.Add(Me.relationDocumentos_Lineas_Documentos_LotesImpresionAux)
        Me.relationDocumentos_Cabecera_Documentos_Pagos = New Global.System.Data.DataRelation("Documentos_Cabecera_Documentos_Pagos", New Global.System.Data.DataColumn() {Me.tableDocumentos_Cabecera.SerieColumn, Me.tableDocumentos_Cabecera.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos_Pagos.SerieColumn, Me.tableDocumentos_Pagos.NumeroColumn}, false)
        Me.Relations.Add(Me.relationDocumentos_Cabecera_Documentos_Pagos)
        Me.relationDocumentos_Cabecera_DocPagosImpresionAux = New Global.System.Data.DataRelation("Documentos_Cabecera_DocPagosImpresionAux", New Global.System.Data.DataColumn() {Me.tableDocumentos_Cabecera.SerieColumn, Me.tableDocumentos_Cabecera.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableDocPagosImpresionAux.SerieColumn, Me.tableDocPagosImpresionAux.NumeroColumn}, false)
        Me.Relations.Add(Me.relationDocumentos_Cabecera_DocPagosImpresionAux)
        Me.relationDocImpresionAux_Propinas_DocImpresionAux = New Global.System.Data.DataRelation("DocImpresionAux_Propinas_DocImpresionAux", New Global.System.Data.DataColumn() {Me.tableDocImpresionAux_Propinas.SerieColumn, Me.tableDocImpresionAux_Propinas.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableDocImpresionAux.SerieColumn, Me.tableDocImpresionAux.NumeroColumn}, false)
        Me.Relations.Add(Me.relationDocImpresionAux_Propinas_DocImpresionAux)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaVentasTpvTyc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaVentasTicketsTyC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Cabecera() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Lineas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Fastfood() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_LotesNSerie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Menus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Suplementos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Packs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSubLineasAlbaran() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocLinTyCImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Tratamientos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSubLineasVisuales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaConsumosClientesTPV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaConsumosClientesRP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaInformesVenta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaListadoEspecial7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaDocRemesasHosSEPA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Pagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocPagosImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCodigoCompuestoCalculado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUltimoDocumento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_NSerieImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_LotesImpresionAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocImpresionAux_Propinas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtCobrosAlbaranes() As Boolean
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
        Dim ds As DsDocumentos = New DsDocumentos()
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
End Class
