Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Private tableVistaVentasTpvTyc As VistaVentasTpvTycDataTable
    
    Private tableVistaVentasTicketsTyC As VistaVentasTicketsTyCDataTable
    
    Private tableDocumentos_Cabecera As Documentos_CabeceraDataTable
    
    Private tableDocumentos_Lineas As Documentos_LineasDataTable
    
    Private tableDocumentos_Fastfood As Documentos_FastfoodDataTable
    
    Private tableDocumentos_LotesNSerie As Documentos_LotesNSerieDataTable
    
    Private tableDocumentos_Menus As Documentos_MenusDataTable
    
    Private tableDocumentos_Suplementos As Documentos_SuplementosDataTable
    
    Private tableDocumentos_Packs As Documentos_PacksDataTable
    
    Private tableSubLineasAlbaran As SubLineasAlbaranDataTable
    
    Private tableDocLinTyCImpresionAux As DocLinTyCImpresionAuxDataTable
    
    Private tableDocImpresionAux As DocImpresionAuxDataTable
    
    Private tableDocumentos_Tratamientos As Documentos_TratamientosDataTable
    
    Private tableSubLineasVisuales As SubLineasVisualesDataTable
    
    Private tableVistaConsumosClientesTPV As VistaConsumosClientesTPVDataTable
    
    Private tableVistaConsumosClientesRP As VistaConsumosClientesRPDataTable
    
    Private tableVistaInformesVenta As VistaInformesVentaDataTable
    
    Private tableVistaListadoEspecial7 As VistaListadoEspecial7DataTable
    
    Private tableVistaDocRemesasHosSEPA As VistaDocRemesasHosSEPADataTable
    
    Private tableDocumentos_Pagos As Documentos_PagosDataTable
    
    Private tableDocPagosImpresionAux As DocPagosImpresionAuxDataTable
    
    Private tableCodigoCompuestoCalculado As CodigoCompuestoCalculadoDataTable
    
    Private tableUltimoDocumento As UltimoDocumentoDataTable
    
    Private tableDocumentos_NSerieImpresionAux As Documentos_NSerieImpresionAuxDataTable
    
    Private tableDocumentos_LotesImpresionAux As Documentos_LotesImpresionAuxDataTable
    
    Private tableDocImpresionAux_Propinas As DocImpresionAux_PropinasDataTable
    
    Private tableDtCobrosAlbaranes As DtCobrosAlbaranesDataTable
    
    Private relationFK_Documentos_Fastfood_Documentos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_LotesNSerie_Documentos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Menus_Documentos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Suplementos_Documentos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Packs_Documentos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Tratamientos_Documentos_Lineas As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Fastfood_Documentos_Lineas1 As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_LotesNSerie_Documentos_Lineas1 As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Menus_Documentos_Lineas1 As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Suplementos_Documentos_Lineas1 As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Packs_Documentos_Lineas1 As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Tratamientos_Documentos_Lineas1 As Global.System.Data.DataRelation
    
    Private relationSubLineasAlbaran_Documentos_Packs As Global.System.Data.DataRelation
    
    Private relationDocumentos_Lineas_SubLineasAlbaran As Global.System.Data.DataRelation
    
    Private relationSubLineasAlbaran_Documentos_Suplementos As Global.System.Data.DataRelation
    
    Private relationSubLineasAlbaran_Documentos_Menus As Global.System.Data.DataRelation
    
    Private relationSubLineasAlbaran_Documentos_Fastfood As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Lineas_Documentos_Cabecera As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Lineas_Documentos_Cabecera1 As Global.System.Data.DataRelation
    
    Private relationDocumentos_Lineas_SubLineasVisuales As Global.System.Data.DataRelation
    
    Private relationDocumentos_Lineas_Documentos_NSerieImpresionAux As Global.System.Data.DataRelation
    
    Private relationDocumentos_Lineas_Documentos_LotesImpresionAux As Global.System.Data.DataRelation
    
    Private relationDocumentos_Cabecera_Documentos_Pagos As Global.System.Data.DataRelation
    
    Private relationDocumentos_Cabecera_DocPagosImpresionAux As Global.System.Data.DataRelation
    
    Private relationDocImpresionAux_Propinas_DocImpresionAux As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("VistaVentasTpvTyc")) Is Nothing) Then
                MyBase.Tables.Add(New VistaVentasTpvTycDataTable(ds.Tables("VistaVentasTpvTyc")))
            End If
            If (Not (ds.Tables("VistaVentasTicketsTyC")) Is Nothing) Then
                MyBase.Tables.Add(New VistaVentasTicketsTyCDataTable(ds.Tables("VistaVentasTicketsTyC")))
            End If
            If (Not (ds.Tables("Documentos_Cabecera")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_CabeceraDataTable(ds.Tables("Documentos_Cabecera")))
            End If
            If (Not (ds.Tables("Documentos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_LineasDataTable(ds.Tables("Documentos_Lineas")))
            End If
            If (Not (ds.Tables("Documentos_Fastfood")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_FastfoodDataTable(ds.Tables("Documentos_Fastfood")))
            End If
            If (Not (ds.Tables("Documentos_LotesNSerie")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_LotesNSerieDataTable(ds.Tables("Documentos_LotesNSerie")))
            End If
            If (Not (ds.Tables("Documentos_Menus")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_MenusDataTable(ds.Tables("Documentos_Menus")))
            End If
            If (Not (ds.Tables("Documentos_Suplementos")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_SuplementosDataTable(ds.Tables("Documentos_Suplementos")))
            End If
            If (Not (ds.Tables("Documentos_Packs")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_PacksDataTable(ds.Tables("Documentos_Packs")))
            End If
            If (Not (ds.Tables("SubLineasAlbaran")) Is Nothing) Then
                MyBase.Tables.Add(New SubLineasAlbaranDataTable(ds.Tables("SubLineasAlbaran")))
            End If
            If (Not (ds.Tables("DocLinTyCImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New DocLinTyCImpresionAuxDataTable(ds.Tables("DocLinTyCImpresionAux")))
            End If
            If (Not (ds.Tables("DocImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New DocImpresionAuxDataTable(ds.Tables("DocImpresionAux")))
            End If
            If (Not (ds.Tables("Documentos_Tratamientos")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_TratamientosDataTable(ds.Tables("Documentos_Tratamientos")))
            End If
            If (Not (ds.Tables("SubLineasVisuales")) Is Nothing) Then
                MyBase.Tables.Add(New SubLineasVisualesDataTable(ds.Tables("SubLineasVisuales")))
            End If
            If (Not (ds.Tables("VistaConsumosClientesTPV")) Is Nothing) Then
                MyBase.Tables.Add(New VistaConsumosClientesTPVDataTable(ds.Tables("VistaConsumosClientesTPV")))
            End If
            If (Not (ds.Tables("VistaConsumosClientesRP")) Is Nothing) Then
                MyBase.Tables.Add(New VistaConsumosClientesRPDataTable(ds.Tables("VistaConsumosClientesRP")))
            End If
            If (Not (ds.Tables("VistaInformesVenta")) Is Nothing) Then
                MyBase.Tables.Add(New VistaInformesVentaDataTable(ds.Tables("VistaInformesVenta")))
            End If
            If (Not (ds.Tables("VistaListadoEspecial7")) Is Nothing) Then
                MyBase.Tables.Add(New VistaListadoEspecial7DataTable(ds.Tables("VistaListadoEspecial7")))
            End If
            If (Not (ds.Tables("VistaDocRemesasHosSEPA")) Is Nothing) Then
                MyBase.Tables.Add(New VistaDocRemesasHosSEPADataTable(ds.Tables("VistaDocRemesasHosSEPA")))
            End If
            If (Not (ds.Tables("Documentos_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_PagosDataTable(ds.Tables("Documentos_Pagos")))
            End If
            If (Not (ds.Tables("DocPagosImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New DocPagosImpresionAuxDataTable(ds.Tables("DocPagosImpresionAux")))
            End If
            If (Not (ds.Tables("CodigoCompuestoCalculado")) Is Nothing) Then
                MyBase.Tables.Add(New CodigoCompuestoCalculadoDataTable(ds.Tables("CodigoCompuestoCalculado")))
            End If
            If (Not (ds.Tables("UltimoDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New UltimoDocumentoDataTable(ds.Tables("UltimoDocumento")))
            End If
            If (Not (ds.Tables("Documentos_NSerieImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_NSerieImpresionAuxDataTable(ds.Tables("Documentos_NSerieImpresionAux")))
            End If
            If (Not (ds.Tables("Documentos_LotesImpresionAux")) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_LotesImpresionAuxDataTable(ds.Tables("Documentos_LotesImpresionAux")))
            End If
            If (Not (ds.Tables("DocImpresionAux_Propinas")) Is Nothing) Then
                MyBase.Tables.Add(New DocImpresionAux_PropinasDataTable(ds.Tables("DocImpresionAux_Propinas")))
            End If
            If (Not (ds.Tables("DtCobrosAlbaranes")) Is Nothing) Then
                MyBase.Tables.Add(New DtCobrosAlbaranesDataTable(ds.Tables("DtCobrosAlbaranes")))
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
        Me.tableVistaVentasTpvTyc = CType(MyBase.Tables("VistaVentasTpvTyc"),VistaVentasTpvTycDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaVentasTpvTyc) Is Nothing) Then
                Me.tableVistaVentasTpvTyc.InitVars
            End If
        End If
        Me.tableVistaVentasTicketsTyC = CType(MyBase.Tables("VistaVentasTicketsTyC"),VistaVentasTicketsTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaVentasTicketsTyC) Is Nothing) Then
                Me.tableVistaVentasTicketsTyC.InitVars
            End If
        End If
        Me.tableDocumentos_Cabecera = CType(MyBase.Tables("Documentos_Cabecera"),Documentos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Cabecera) Is Nothing) Then
                Me.tableDocumentos_Cabecera.InitVars
            End If
        End If
        Me.tableDocumentos_Lineas = CType(MyBase.Tables("Documentos_Lineas"),Documentos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Lineas) Is Nothing) Then
                Me.tableDocumentos_Lineas.InitVars
            End If
        End If
        Me.tableDocumentos_Fastfood = CType(MyBase.Tables("Documentos_Fastfood"),Documentos_FastfoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Fastfood) Is Nothing) Then
                Me.tableDocumentos_Fastfood.InitVars
            End If
        End If
        Me.tableDocumentos_LotesNSerie = CType(MyBase.Tables("Documentos_LotesNSerie"),Documentos_LotesNSerieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_LotesNSerie) Is Nothing) Then
                Me.tableDocumentos_LotesNSerie.InitVars
            End If
        End If
        Me.tableDocumentos_Menus = CType(MyBase.Tables("Documentos_Menus"),Documentos_MenusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Menus) Is Nothing) Then
                Me.tableDocumentos_Menus.InitVars
            End If
        End If
        Me.tableDocumentos_Suplementos = CType(MyBase.Tables("Documentos_Suplementos"),Documentos_SuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Suplementos) Is Nothing) Then
                Me.tableDocumentos_Suplementos.InitVars
            End If
        End If
        Me.tableDocumentos_Packs = CType(MyBase.Tables("Documentos_Packs"),Documentos_PacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Packs) Is Nothing) Then
                Me.tableDocumentos_Packs.InitVars
            End If
        End If
        Me.tableSubLineasAlbaran = CType(MyBase.Tables("SubLineasAlbaran"),SubLineasAlbaranDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubLineasAlbaran) Is Nothing) Then
                Me.tableSubLineasAlbaran.InitVars
            End If
        End If
        Me.tableDocLinTyCImpresionAux = CType(MyBase.Tables("DocLinTyCImpresionAux"),DocLinTyCImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocLinTyCImpresionAux) Is Nothing) Then
                Me.tableDocLinTyCImpresionAux.InitVars
            End If
        End If
        Me.tableDocImpresionAux = CType(MyBase.Tables("DocImpresionAux"),DocImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocImpresionAux) Is Nothing) Then
                Me.tableDocImpresionAux.InitVars
            End If
        End If
        Me.tableDocumentos_Tratamientos = CType(MyBase.Tables("Documentos_Tratamientos"),Documentos_TratamientosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Tratamientos) Is Nothing) Then
                Me.tableDocumentos_Tratamientos.InitVars
            End If
        End If
        Me.tableSubLineasVisuales = CType(MyBase.Tables("SubLineasVisuales"),SubLineasVisualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubLineasVisuales) Is Nothing) Then
                Me.tableSubLineasVisuales.InitVars
            End If
        End If
        Me.tableVistaConsumosClientesTPV = CType(MyBase.Tables("VistaConsumosClientesTPV"),VistaConsumosClientesTPVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaConsumosClientesTPV) Is Nothing) Then
                Me.tableVistaConsumosClientesTPV.InitVars
            End If
        End If
        Me.tableVistaConsumosClientesRP = CType(MyBase.Tables("VistaConsumosClientesRP"),VistaConsumosClientesRPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaConsumosClientesRP) Is Nothing) Then
                Me.tableVistaConsumosClientesRP.InitVars
            End If
        End If
        Me.tableVistaInformesVenta = CType(MyBase.Tables("VistaInformesVenta"),VistaInformesVentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaInformesVenta) Is Nothing) Then
                Me.tableVistaInformesVenta.InitVars
            End If
        End If
        Me.tableVistaListadoEspecial7 = CType(MyBase.Tables("VistaListadoEspecial7"),VistaListadoEspecial7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaListadoEspecial7) Is Nothing) Then
                Me.tableVistaListadoEspecial7.InitVars
            End If
        End If
        Me.tableVistaDocRemesasHosSEPA = CType(MyBase.Tables("VistaDocRemesasHosSEPA"),VistaDocRemesasHosSEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaDocRemesasHosSEPA) Is Nothing) Then
                Me.tableVistaDocRemesasHosSEPA.InitVars
            End If
        End If
        Me.tableDocumentos_Pagos = CType(MyBase.Tables("Documentos_Pagos"),Documentos_PagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Pagos) Is Nothing) Then
                Me.tableDocumentos_Pagos.InitVars
            End If
        End If
        Me.tableDocPagosImpresionAux = CType(MyBase.Tables("DocPagosImpresionAux"),DocPagosImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocPagosImpresionAux) Is Nothing) Then
                Me.tableDocPagosImpresionAux.InitVars
            End If
        End If
        Me.tableCodigoCompuestoCalculado = CType(MyBase.Tables("CodigoCompuestoCalculado"),CodigoCompuestoCalculadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodigoCompuestoCalculado) Is Nothing) Then
                Me.tableCodigoCompuestoCalculado.InitVars
            End If
        End If
        Me.tableUltimoDocumento = CType(MyBase.Tables("UltimoDocumento"),UltimoDocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUltimoDocumento) Is Nothing) Then
                Me.tableUltimoDocumento.InitVars
            End If
        End If
        Me.tableDocumentos_NSerieImpresionAux = CType(MyBase.Tables("Documentos_NSerieImpresionAux"),Documentos_NSerieImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_NSerieImpresionAux) Is Nothing) Then
                Me.tableDocumentos_NSerieImpresionAux.InitVars
            End If
        End If
        Me.tableDocumentos_LotesImpresionAux = CType(MyBase.Tables("Documentos_LotesImpresionAux"),Documentos_LotesImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_LotesImpresionAux) Is Nothing) Then
                Me.tableDocumentos_LotesImpresionAux.InitVars
            End If
        End If
        Me.tableDocImpresionAux_Propinas = CType(MyBase.Tables("DocImpresionAux_Propinas"),DocImpresionAux_PropinasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocImpresionAux_Propinas) Is Nothing) Then
                Me.tableDocImpresionAux_Propinas.InitVars
            End If
        End If
        Me.tableDtCobrosAlbaranes = CType(MyBase.Tables("DtCobrosAlbaranes"),DtCobrosAlbaranesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCobrosAlbaranes) Is Nothing) Then
                Me.tableDtCobrosAlbaranes.InitVars
            End If
        End If
        Me.relationFK_Documentos_Fastfood_Documentos_Lineas = Me.Relations("FK_Documentos_Fastfood_Documentos_Lineas")
        Me.relationFK_Documentos_LotesNSerie_Documentos_Lineas = Me.Relations("FK_Documentos_LotesNSerie_Documentos_Lineas")
        Me.relationFK_Documentos_Menus_Documentos_Lineas = Me.Relations("FK_Documentos_Menus_Documentos_Lineas")
        Me.relationFK_Documentos_Suplementos_Documentos_Lineas = Me.Relations("FK_Documentos_Suplementos_Documentos_Lineas")
        Me.relationFK_Documentos_Packs_Documentos_Lineas = Me.Relations("FK_Documentos_Packs_Documentos_Lineas")
        Me.relationFK_Documentos_Tratamientos_Documentos_Lineas = Me.Relations("FK_Documentos_Tratamientos_Documentos_Lineas")
        Me.relationFK_Documentos_Fastfood_Documentos_Lineas1 = Me.Relations("FK_Documentos_Fastfood_Documentos_Lineas1")
        Me.relationFK_Documentos_LotesNSerie_Documentos_Lineas1 = Me.Relations("FK_Documentos_LotesNSerie_Documentos_Lineas1")
        Me.relationFK_Documentos_Menus_Documentos_Lineas1 = Me.Relations("FK_Documentos_Menus_Documentos_Lineas1")
        Me.relationFK_Documentos_Suplementos_Documentos_Lineas1 = Me.Relations("FK_Documentos_Suplementos_Documentos_Lineas1")
        Me.relationFK_Documentos_Packs_Documentos_Lineas1 = Me.Relations("FK_Documentos_Packs_Documentos_Lineas1")
        Me.relationFK_Documentos_Tratamientos_Documentos_Lineas1 = Me.Relations("FK_Documentos_Tratamientos_Documentos_Lineas1")
        Me.relationSubLineasAlbaran_Documentos_Packs = Me.Relations("SubLineasAlbaran_Documentos_Packs")
        Me.relationDocumentos_Lineas_SubLineasAlbaran = Me.Relations("Documentos_Lineas_SubLineasAlbaran")
        Me.relationSubLineasAlbaran_Documentos_Suplementos = Me.Relations("SubLineasAlbaran_Documentos_Suplementos")
        Me.relationSubLineasAlbaran_Documentos_Menus = Me.Relations("SubLineasAlbaran_Documentos_Menus")
        Me.relationSubLineasAlbaran_Documentos_Fastfood = Me.Relations("SubLineasAlbaran_Documentos_Fastfood")
        Me.relationFK_Documentos_Lineas_Documentos_Cabecera = Me.Relations("FK_Documentos_Lineas_Documentos_Cabecera")
        Me.relationFK_Documentos_Lineas_Documentos_Cabecera1 = Me.Relations("FK_Documentos_Lineas_Documentos_Cabecera1")
        Me.relationDocumentos_Lineas_SubLineasVisuales = Me.Relations("Documentos_Lineas_SubLineasVisuales")
        Me.relationDocumentos_Lineas_Documentos_NSerieImpresionAux = Me.Relations("Documentos_Lineas_Documentos_NSerieImpresionAux")
        Me.relationDocumentos_Lineas_Documentos_LotesImpresionAux = Me.Relations("Documentos_Lineas_Documentos_LotesImpresionAux")
        Me.relationDocumentos_Cabecera_Documentos_Pagos = Me.Relations("Documentos_Cabecera_Documentos_Pagos")
        Me.relationDocumentos_Cabecera_DocPagosImpresionAux = Me.Relations("Documentos_Cabecera_DocPagosImpresionAux")
        Me.relationDocImpresionAux_Propinas_DocImpresionAux = Me.Relations("DocImpresionAux_Propinas_DocImpresionAux")
    End Sub
    
End Class
