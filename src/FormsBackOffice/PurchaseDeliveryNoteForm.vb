' Builds the restriction objects for the purchase delivery note form and registers the header
' editors and the lines grid with a focus object passed in as a parameter. Each column is set up
' as hidden, read-only, editable, a lookup or an action button. Some choices depend on general
' parameters for serial numbers and traceability, and others on the mode reported by
' FormModeChecker. The article and warehouse restrictions are class fields, while the other
' restrictions are built as locals and handed straight to the focus object.
Partial Public Class PurchaseDeliveryNoteForm

    Dim sEstado As String
    Dim sComando As String
    Dim bAsignarLayoutEdicion As Boolean
    Dim ldRegistroActualLineaLote As CapaDatos_Stocks.DsLotes.Lotes_LineasRow
    Dim ldDecimalPosicionesDecimales As Decimal
    Dim strProveedorOrigen As String
    Dim dtLoteLineas As CapaDatos_Stocks.DsLotes.Lotes_LineasDataTable
    Dim ListaIdsTemporales As List(Of String)
    Dim ListaUdxID As List(Of Decimal)
    Dim ListaRegistrosPorCrear As List(Of String)
    ''' <summary>
    ''' Article lookup settings. ConfigureFocus fills these in before the Cod_Articulo column is
    ''' registered with this object.
    ''' </summary>
    Dim ArticleRestriction As New CapaUtil.zClsRestriccion()
    ''' <summary>
    ''' Header warehouse restriction. ConfigureFocus gives it a default value of 1.
    ''' </summary>
    Dim WarehouseRestriction As New CapaUtil.zClsRestriccion()
    ''' <summary>
    ''' Line-level warehouse lookup. Unlike the header warehouse, its default value is zero.
    ''' </summary>
    Dim LineWarehouseRestriction As New CapaUtil.zClsRestriccion()

    ''' <summary>
    ''' The restriction objects are configured first and only then passed to foco.Add and
    ''' foco.AddGridR, so the focus object receives them with their lookup tables, defaults and
    ''' flags already set.
    ''' </summary>
    Private Sub ConfigureFocus(ByVal foco As CapaUtil.zClsFoco)
        ArticleRestriction.ColumnaBotonBusqueda = True
        ArticleRestriction.SQL_Tabla = "Articulos"
        ArticleRestriction.SQL_Columnas = "Codigo,Descripcion,Proveedor_Por_Defecto"
        ' The filter is plain SQL text that compares the flags with the literal strings 'True' and
        ' 'False'. Only inventoried, active articles appear in the lookup.
        ArticleRestriction.SQL_Where = "Es_Inventariable = 'True' AND Articulo_Inactivo='False'"
        ArticleRestriction.FiltroCodigosAlternativos = True
        ArticleRestriction.ColumnaBotonEnlaceMto = True
        ArticleRestriction.ComandoMenuGeneral = "FormArticulos"
        ' These restrictions take their type from the constructor and are then marked
        ' non-editable. The Total column and the lot units column display values but cannot be
        ' typed into.
        Dim totalRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.PrecioParaTotal)
        Dim extraRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Porcentaje)
        Dim lotUnitsRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Unidades)
        lotUnitsRestriction.ColumnaEditable = False
        extraRestriction.ColumnaEditable = False
        totalRestriction.ColumnaEditable = False
        WarehouseRestriction.ValorPorDefecto = 1
        LineWarehouseRestriction.ColumnaBotonBusqueda = True
        LineWarehouseRestriction.SQL_Tabla = "Almacenes"
        LineWarehouseRestriction.SQL_Columnas = "Codigo,Descripcion"
        LineWarehouseRestriction.ValorPorDefecto = Decimal.Zero
        ' Tax lookup on the Iva table that returns the code, the rate and the surcharge. Its type
        ' is Ninguna, so the lookup itself is the only restriction on the column.
        Dim taxRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)
        taxRestriction.SQL_Tabla = "Iva"
        taxRestriction.SQL_Columnas = "Codigo,Iva,Recargo"
        ' An action-button column identified by "EntrarLote". It is registered on the Lote column
        ' only when traceability is enabled.
        Dim lotRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonAccion)
        lotRestriction.IdentificadorAccion = "EntrarLote"
        Dim unitsRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Unidades)
        ' The Uds column gets the "AccionUds" action button when serial numbers are enabled or the
        ' form is in primary mode. For example, with serial numbers off and a non-primary mode,
        ' Uds keeps a plain units restriction and has no button.
        If CapaDatosProcesos.AppState.GeneralParams.Activar_NumerosDeSerie OrElse FormModeChecker.IsPrimaryMode() Then
            unitsRestriction.IdentificadorAccion = "AccionUds"
            unitsRestriction.ColumnaBotonAccion = True
        End If
        ' The series label is registered as a key that cannot be edited, ahead of the editable
        ' header controls.
        foco.AddClaveNoEditable(lblSerie)
        foco.Add(CodigoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Cod_ProveedorUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(NoteDateEditor, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(SupplierNoteTextEditor, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(DeliveryDateEditor, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(WarehouseEditor, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, WarehouseRestriction)
        foco.Add(TaxExemptEditor, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The note type editor passes 1 in the third argument, where the other header editors pass
        ' Nothing.
        foco.Add(NoteTypeEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 1, Nothing)
        ' The grid is registered as editable first, and each AddGridR call after it then sets up
        ' one named column.
        foco.AddGrid(AlbaranesC_LineasUltraGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Serie_Albaran", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Codigo", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        ' Coeficiente is read-only outside primary mode and hidden in primary mode.
        If Not FormModeChecker.IsPrimaryMode() Then
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Coeficiente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        Else
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Coeficiente", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        End If
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Cod_Articulo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, ArticleRestriction)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, unitsRestriction)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Precio", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        ' PVerde is hidden in both primary and secondary modes. Only in any other mode is it
        ' shown, with the PrecioParaTotal type.
        If FormModeChecker.IsPrimaryMode() OrElse FormModeChecker.IsSecondaryMode() Then
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "PVerde", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        Else
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "PVerde", CapaUtil.zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        End If
        ' Total is shown but uses the non-editable totalRestriction built above.
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Total", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, totalRestriction)
        ' Free units follow the same rule as Coeficiente: they are hidden in primary mode and
        ' shown as a units column otherwise.
        If Not FormModeChecker.IsPrimaryMode() Then
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds_Regaladas", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        Else
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds_Regaladas", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        End If
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Cod_IVA", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, taxRestriction)
        ' The VAT rate is read-only, and the surcharge rate is hidden.
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Por_IVA", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Por_RE", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Cod_Pedido", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Lin_Pedido", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Fecha", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Cod_Proveedor", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        ' The line warehouse uses the lookup restriction with a zero default. Here zero is a
        ' separate value from the header warehouse's default of 1.
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Cod_Almacen", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, LineWarehouseRestriction)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Serie_Pedido", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Indice_Coeficiente", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        ' With traceability off, both lot columns are hidden. With it on, Lote takes an empty
        ' string as its third argument plus the EntrarLote button, and the lot units column is
        ' read-only.
        If Not CapaDatosProcesos.AppState.GeneralParams.Activar_Trazabilidad Then
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Lote", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds_Lote_Trazabilidad", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        Else
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Lote", CapaUtil.zModTipos.TipoRes.Ninguna, "", lotRestriction)
            foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds_Lote_Trazabilidad", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, lotUnitsRestriction)
        End If
        ' The columns from here on are hidden in every mode and with every parameter setting. The
        ' only exception is Observaciones, which is shown with no restriction.
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Fecha_Lote", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Fecha_Caducidad", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Articulo_Trazabilidad", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds_Trasp_Orig", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Uds_Regalo_Trasp_Orig", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "PosicionVisual", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Articulo_NSerie", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Observaciones", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Articulo_TyC", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Temporada_Articulo", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "Temporada_Actual", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(AlbaranesC_LineasUltraGrid, "PrecioCosteActualizar", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        ' This overload of AddGridR takes a leading 1 and registers a second set of columns on the
        ' same grid. That set includes Sublinea and Almacen, which the first set lacks, and every
        ' column in it is hidden.
        foco.AddGridR(1, AlbaranesC_LineasUltraGrid, "Serie_Albaran", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(1, AlbaranesC_LineasUltraGrid, "Codigo", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(1, AlbaranesC_LineasUltraGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(1, AlbaranesC_LineasUltraGrid, "Sublinea", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(1, AlbaranesC_LineasUltraGrid, "Almacen", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        foco.AddGridR(1, AlbaranesC_LineasUltraGrid, "Cod_Articulo", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
    End Sub
End Class
