Partial Public Class DsTraspasoSage200
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtDiarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDiarioRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtDiarioRowChanged As DtDiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtDiarioRowDeleting As DtDiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtDiarioRowDeleted As DtDiarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDtDiarioRow(ByVal row As DtDiarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtDiarioRow( _
                    ByVal CodigoEmpresa As String,  _
                    ByVal Asiento As String,  _
                    ByVal FechaAsiento As String,  _
                    ByVal FechaOperacion As String,  _
                    ByVal FechaExpedicion As String,  _
                    ByVal CargoAbono As String,  _
                    ByVal CodigoCuenta As String,  _
                    ByVal Contrapartida As String,  _
                    ByVal CodigoCanal As String,  _
                    ByVal IdDelegacion As String,  _
                    ByVal CodigoProyecto As String,  _
                    ByVal CodigoDepartamento As String,  _
                    ByVal CodigoSeccion As String,  _
                    ByVal Comentario As String,  _
                    ByVal ImporteAsiento As String,  _
                    ByVal TipoFactura As String,  _
                    ByVal Serie As String,  _
                    ByVal Factura As String,  _
                    ByVal SufacturaNo As String,  _
                    ByVal TipoDocumento As String,  _
                    ByVal DocumentoConta As String,  _
                    ByVal Descripcion1 As String,  _
                    ByVal ComentarioSII As String,  _
                    ByVal ClaveOperacionFactura As String,  _
                    ByVal CodigoTerritorio As String,  _
                    ByVal CodigoTransaccion1 As String,  _
                    ByVal CodigoIva1 As String,  _
                    ByVal BaseIva1 As String,  _
                    ByVal PorIVA1 As String,  _
                    ByVal Cuotaiva1 As String,  _
                    ByVal PorRecargoEquivalencia1 As String,  _
                    ByVal RecargoEquivalencia1 As String,  _
                    ByVal CodigoRetencion As String,  _
                    ByVal BaseRetencion As String,  _
                    ByVal PorRetencion As String,  _
                    ByVal ImporteRetencion As String,  _
                    ByVal CodigoTransaccion2 As String,  _
                    ByVal CodigoIva2 As String,  _
                    ByVal BaseIva2 As String,  _
                    ByVal PorIVA2 As String,  _
                    ByVal CuotaIVA2 As String,  _
                    ByVal PorRecargoEquivalencia2 As String,  _
                    ByVal RecargoEquivalencia2 As String,  _
                    ByVal CodigoTransaccion3 As String,  _
                    ByVal CodigoIva3 As String,  _
                    ByVal BaseIva3 As String,  _
                    ByVal PorIVA3 As String,  _
                    ByVal CuotaIva3 As String,  _
                    ByVal PorRecargoEquivalencia3 As String,  _
                    ByVal RecargoEquivalencia3 As String,  _
                    ByVal CodigoTransaccion4 As String,  _
                    ByVal CodigoIva4 As String,  _
                    ByVal BaseIva4 As String,  _
                    ByVal PorIVA4 As String,  _
                    ByVal CuotaIVa4 As String,  _
                    ByVal PorRecargoEquivalencia4 As String,  _
                    ByVal RecargoEquivalencia4 As String,  _
                    ByVal CodigoTransaccion5 As String,  _
                    ByVal CodigoIva5 As String,  _
                    ByVal BaseIva5 As String,  _
                    ByVal PorIVA5 As String,  _
                    ByVal CuotaIva5 As String,  _
                    ByVal PorRecargoEquivalencia5 As String,  _
                    ByVal RecargoEquivalencia5 As String,  _
                    ByVal ClaseAbonoRectificativas As String,  _
                    ByVal TipoRectificativa As String,  _
                    ByVal EjercicioFacturaOriginal As String,  _
                    ByVal SerieFacturaOriginal As String,  _
                    ByVal NumeroFacturaOriginal As String,  _
                    ByVal FechaFacturaOriginal As String,  _
                    ByVal BaseImponibleOriginal As String,  _
                    ByVal CuotaIvaOriginal As String,  _
                    ByVal LibreA1 As String,  _
                    ByVal LibreA2 As String,  _
                    ByVal TipoCarteraIME As String,  _
                    ByVal ImporteVto1 As String,  _
                    ByVal FechaVto1 As String,  _
                    ByVal ImporteVto2 As String,  _
                    ByVal FechaVto2 As String,  _
                    ByVal ImporteVto3 As String,  _
                    ByVal FechaVto3 As String,  _
                    ByVal ImporteVto4 As String,  _
                    ByVal FechaVto4 As String,  _
                    ByVal SiglaNacion As String,  _
                    ByVal CifDni As String,  _
                    ByVal Nombre As String,  _
                    ByVal NumeroFacturaInicial As String,  _
                    ByVal NumeroFacturaFinal As String) As DtDiarioRow
            Dim rowDtDiarioRow As DtDiarioRow = CType(Me.NewRow,DtDiarioRow)
            Dim columnValuesArray() As Object = New Object() {CodigoEmpresa, Asiento, FechaAsiento, FechaOperacion, FechaExpedicion, CargoAbono, CodigoCuenta, Contrapartida, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion, Comentario, ImporteAsiento, TipoFactura, Serie, Factura, SufacturaNo, TipoDocumento, DocumentoConta, Descripcion1, ComentarioSII, ClaveOperacionFactura, CodigoTerritorio, CodigoTransaccion1, CodigoIva1, BaseIva1, PorIVA1, Cuotaiva1, PorRecargoEquivalencia1, RecargoEquivalencia1, CodigoRetencion, BaseRetencion, PorRetencion, ImporteRetencion, CodigoTransaccion2, CodigoIva2, BaseIva2, PorIVA2, CuotaIVA2, PorRecargoEquivalencia2, RecargoEquivalencia2, CodigoTransaccion3, CodigoIva3, BaseIva3, PorIVA3, CuotaIva3, PorRecargoEquivalencia3, RecargoEquivalencia3, CodigoTransaccion4, CodigoIva4, BaseIva4, PorIVA4, CuotaIVa4, PorRecargoEquivalencia4, RecargoEquivalencia4, CodigoTransaccion5, CodigoIva5, BaseIva5, PorIVA5, CuotaIva5, PorRecargoEquivalencia5, RecargoEquivalencia5, ClaseAbonoRectificativas, TipoRectificativa, EjercicioFacturaOriginal, SerieFacturaOriginal, NumeroFacturaOriginal, FechaFacturaOriginal, BaseImponibleOriginal, CuotaIvaOriginal, LibreA1, LibreA2, TipoCarteraIME, ImporteVto1, FechaVto1, ImporteVto2, FechaVto2, ImporteVto3, FechaVto3, ImporteVto4, FechaVto4, SiglaNacion, CifDni, Nombre, NumeroFacturaInicial, NumeroFacturaFinal}
            rowDtDiarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDiarioRow)
            Return rowDtDiarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDiarioDataTable = CType(MyBase.Clone,DtDiarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDiarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigoEmpresa = MyBase.Columns("CodigoEmpresa")
            Me.columnAsiento = MyBase.Columns("Asiento")
            Me.columnFechaAsiento = MyBase.Columns("FechaAsiento")
            Me.columnFechaOperacion = MyBase.Columns("FechaOperacion")
            Me.columnFechaExpedicion = MyBase.Columns("FechaExpedicion")
            Me.columnCargoAbono = MyBase.Columns("CargoAbono")
            Me.columnCodigoCuenta = MyBase.Columns("CodigoCuenta")
            Me.columnContrapartida = MyBase.Columns("Contrapartida")
            Me.columnCodigoCanal = MyBase.Columns("CodigoCanal")
            Me.columnIdDelegacion = MyBase.Columns("IdDelegacion")
            Me.columnCodigoProyecto = MyBase.Columns("CodigoProyecto")
            Me.columnCodigoDepartamento = MyBase.Columns("CodigoDepartamento")
            Me.columnCodigoSeccion = MyBase.Columns("CodigoSeccion")
            Me.columnComentario = MyBase.Columns("Comentario")
            Me.columnImporteAsiento = MyBase.Columns("ImporteAsiento")
            Me.columnTipoFactura = MyBase.Columns("TipoFactura")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnSufacturaNo = MyBase.Columns("SufacturaNo")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnDocumentoConta = MyBase.Columns("DocumentoConta")
            Me.columnDescripcion1 = MyBase.Columns("Descripcion1")
            Me.columnComentarioSII = MyBase.Columns("ComentarioSII")
            Me.columnClaveOperacionFactura = MyBase.Columns("ClaveOperacionFactura")
            Me.columnCodigoTerritorio = MyBase.Columns("CodigoTerritorio")
            Me.columnCodigoTransaccion1 = MyBase.Columns("CodigoTransaccion1")
            Me.columnCodigoIva1 = MyBase.Columns("CodigoIva1")
            Me.columnBaseIva1 = MyBase.Columns("BaseIva1")
            Me.columnPorIVA1 = MyBase.Columns("PorIVA1")
            Me.columnCuotaiva1 = MyBase.Columns("CuotaIva1")
            Me.columnPorRecargoEquivalencia1 = MyBase.Columns("PorRecargoEquivalencia1")
            Me.columnRecargoEquivalencia1 = MyBase.Columns("RecargoEquivalencia1")
            Me.columnCodigoRetencion = MyBase.Columns("CodigoRetencion")
            Me.columnBaseRetencion = MyBase.Columns("BaseRetencion")
            Me.columnPorRetencion = MyBase.Columns("PorRetencion")
            Me.columnImporteRetencion = MyBase.Columns("ImporteRetencion")
            Me.columnCodigoTransaccion2 = MyBase.Columns("CodigoTransaccion2")
            Me.columnCodigoIva2 = MyBase.Columns("CodigoIva2")
            Me.columnBaseIva2 = MyBase.Columns("BaseIva2")
            Me.columnPorIVA2 = MyBase.Columns("PorIVA2")
            Me.columnCuotaIVA2 = MyBase.Columns("CuotaIVA2")
            Me.columnPorRecargoEquivalencia2 = MyBase.Columns("PorRecargoEquivalencia2")
            Me.columnRecargoEquivalencia2 = MyBase.Columns("RecargoEquivalencia2")
            Me.columnCodigoTransaccion3 = MyBase.Columns("CodigoTransaccion3")
            Me.columnCodigoIva3 = MyBase.Columns("CodigoIva3")
            Me.columnBaseIva3 = MyBase.Columns("BaseIva3")
            Me.columnPorIVA3 = MyBase.Columns("PorIVA3")
            Me.columnCuotaIva3 = MyBase.Columns("CuotaIva3")
            Me.columnPorRecargoEquivalencia3 = MyBase.Columns("PorRecargoEquivalencia3")
            Me.columnRecargoEquivalencia3 = MyBase.Columns("RecargoEquivalencia3")
            Me.columnCodigoTransaccion4 = MyBase.Columns("CodigoTransaccion4")
            Me.columnCodigoIva4 = MyBase.Columns("CodigoIva4")
            Me.columnBaseIva4 = MyBase.Columns("BaseIva4")
            Me.columnPorIVA4 = MyBase.Columns("PorIVA4")
            Me.columnCuotaIVa4 = MyBase.Columns("CuotaIVa4")
            Me.columnPorRecargoEquivalencia4 = MyBase.Columns("PorRecargoEquivalencia4")
            Me.columnRecargoEquivalencia4 = MyBase.Columns("RecargoEquivalencia4")
            Me.columnCodigoTransaccion5 = MyBase.Columns("CodigoTransaccion5")
            Me.columnCodigoIva5 = MyBase.Columns("CodigoIva5")
            Me.columnBaseIva5 = MyBase.Columns("BaseIva5")
            Me.columnPorIVA5 = MyBase.Columns("PorIVA5")
            Me.columnCuotaIva5 = MyBase.Columns("CuotaIva5")
            Me.columnPorRecargoEquivalencia5 = MyBase.Columns("PorRecargoEquivalencia5")
            Me.columnRecargoEquivalencia5 = MyBase.Columns("RecargoEquivalencia5")
            Me.columnClaseAbonoRectificativas = MyBase.Columns("ClaseAbonoRectificativas")
            Me.columnTipoRectificativa = MyBase.Columns("TipoRectificativa")
            Me.columnEjercicioFacturaOriginal = MyBase.Columns("EjercicioFacturaOriginal")
            Me.columnSerieFacturaOriginal = MyBase.Columns("SerieFacturaOriginal")
            Me.columnNumeroFacturaOriginal = MyBase.Columns("NumeroFacturaOriginal")
            Me.columnFechaFacturaOriginal = MyBase.Columns("FechaFacturaOriginal")
            Me.columnBaseImponibleOriginal = MyBase.Columns("BaseImponibleOriginal")
            Me.columnCuotaIvaOriginal = MyBase.Columns("CuotaIvaOriginal")
            Me.columnLibreA1 = MyBase.Columns("LibreA1")
            Me.columnLibreA2 = MyBase.Columns("LibreA2")
            Me.columnTipoCarteraIME = MyBase.Columns("TipoCarteraIME")
            Me.columnImporteVto1 = MyBase.Columns("ImporteVto1")
            Me.columnFechaVto1 = MyBase.Columns("FechaVto1")
            Me.columnImporteVto2 = MyBase.Columns("ImporteVto2")
            Me.columnFechaVto2 = MyBase.Columns("FechaVto2")
            Me.columnImporteVto3 = MyBase.Columns("ImporteVto3")
            Me.columnFechaVto3 = MyBase.Columns("FechaVto3")
            Me.columnImporteVto4 = MyBase.Columns("ImporteVto4")
            Me.columnFechaVto4 = MyBase.Columns("FechaVto4")
            Me.columnSiglaNacion = MyBase.Columns("SiglaNacion")
            Me.columnCifDni = MyBase.Columns("CifDni")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnNumeroFacturaInicial = MyBase.Columns("NumeroFacturaInicial")
            Me.columnNumeroFacturaFinal = MyBase.Columns("NumeroFacturaFinal")
        End Sub
        
    End Class
    
End Class
