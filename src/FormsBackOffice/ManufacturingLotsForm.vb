' Prepares two Infragistics grids on the form, UG1 and UG2, for editing. UG1 is a flat list
' showing code, description, units, lot and traceability. UG2 is a two-band hierarchy: each band 0
' row has units and assigned units, and its band 1 child rows list lots with selected units,
' current stock, several dates and answer columns. ConfigurarGrids first registers per-column
' restrictions with the shared moFocos helper and switches it to edit mode. It then sets band
' permissions, column visibility and translated captions directly on the grid layouts.
Imports CapaDatos
Imports CapaUtil.zFunciones
Imports CapaDatos.zEnum
Imports FormsBasicos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos_Comunicaciones
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win

Public Class ManufacturingLotsForm


#Region "Declaraciones"

    Private mbCargando As Boolean
    ''' <summary>
    ''' Declared WithEvents so its events can be handled in this class. ConfigurarGrids calls its
    ''' members without creating it, so it must be assigned before that method runs.
    ''' </summary>
    Private WithEvents moFocos As CapaUtil.zClsFoco

#End Region

    ''' <summary>
    ''' Works on bands and columns by index and key, so the grids must already expose Bands(0),
    ''' UG2's Bands(1) and every named column. Restrictions are registered with moFocos before the
    ''' layout is touched, and edit filters and mode are applied only after every registration.
    ''' </summary>
    Private Sub ConfigurarGrids()
        ' One restriction object is passed for several numeric columns in both grids and both UG2
        ' bands, so any change to it affects all of them at once.
        Dim oResNumero As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
        oResNumero.ColumnaEditable = False
        ' Uses the same Precio type as oResNumero but leaves the column editable and adds an
        ' action button tagged "AsignarLotes". It is attached only to UdsSeleccionadas in UG2's
        ' child band, which ties that action to per-lot rows.
        Dim oResAsignar As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
        oResAsignar.ColumnaBotonAccion = True
        oResAsignar.IdentificadorAccion = "AsignarLotes"
        ' Built without a type argument, unlike the numeric restrictions. It adds an action button
        ' tagged "ProdLotes" to UG1's Lote column.
        Dim oResLotes As New CapaUtil.zClsRestriccion()
        oResLotes.ColumnaBotonAccion = True
        oResLotes.IdentificadorAccion = "ProdLotes"
        ' Shared by all four date columns of UG2's child band. They show as short dates, are
        ' read-only, and take CapaUtil.zSQL.FechaMaxima() as their default value.
        Dim oResFecha As New CapaUtil.zClsRestriccion()
        oResFecha.EsDatetime = True
        oResFecha.MostrarFechaComo = CapaUtil.zFecha.TipoFecha.FechaCorta
        oResFecha.ValorPorDefecto = CapaUtil.zSQL.FechaMaxima()
        oResFecha.ColumnaEditable = False

        ' Each grid is registered with AddGrid before its columns are added with AddGridR. The
        ' last argument carries the extra restriction object, or Nothing when the TipoRes value
        ' alone is enough.
        moFocos.AddGrid(UG1, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        moFocos.AddGridR(UG1, "Cod_Articulo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(UG1, "Descripcion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(UG1, "Uds", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResNumero)
        moFocos.AddGridR(UG1, "Lote", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResLotes)
        moFocos.AddGridR(UG1, "Trazabilidad", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        moFocos.AddGrid(UG2, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        moFocos.AddGridR(UG2, "NLin", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        moFocos.AddGridR(UG2, "Uds", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResNumero)
        moFocos.AddGridR(UG2, "CodArticulo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(UG2, "Descripcion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(UG2, "UdsAsignadas", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResNumero)
        moFocos.AddGridR(UG2, "Trazabilidad", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' This overload's leading 1 targets band 1 of UG2. NLin is therefore hidden in both bands,
        ' and band 1 also hides NSubLin.
        moFocos.AddGridR(1, UG2, "NLin", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "NSubLin", CapaUtil.zModTipos.TipoRes.ColumnaOculta, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Lote", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "UdsSeleccionadas", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResAsignar)
        moFocos.AddGridR(1, UG2, "StockActual", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResNumero)
        moFocos.AddGridR(1, UG2, "FechaCaducidad", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResFecha)
        moFocos.AddGridR(1, UG2, "Caducidad", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "FechaConsumoPreferente", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResFecha)
        moFocos.AddGridR(1, UG2, "ConsumoPreferente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "FechaEnvasado", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResFecha)
        moFocos.AddGridR(1, UG2, "FechaProduccion", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, oResFecha)
        moFocos.AddGridR(1, UG2, "Lugar_despiece", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Ruta", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta1", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta2", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta3", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta4", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta5", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta6", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta7", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta8", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta9", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta10", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        moFocos.AddGridR(1, UG2, "Respuesta_Extensa", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Runs once, after every grid and column has been registered, so the filters and edit mode
        ' cover all of them.
        moFocos.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        moFocos.AsignarModoEdicion(CapaUtil.zModTipos.TipoModoMto.Edicion, True)

        ' In UG1, rows can be neither added nor deleted. Updates stay at the grid's default, so
        ' editability comes from the moFocos restrictions above.
        With UG1.DisplayLayout.Bands(0)
            .Override.AllowAddNew = AllowAddNew.No
            .Override.AllowDelete = DefaultableBoolean.False
            .Override.AllowUpdate = DefaultableBoolean.Default
            ' Every column is hidden first and only five are shown again, so any other field in
            ' the bound data stays invisible.
            For Each oColumna As UltraGridColumn In .Columns
                oColumna.Hidden = True
            Next
            .Columns("Cod_Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Uds").Hidden = False
            .Columns("Lote").Hidden = False
            .Columns("Trazabilidad").Hidden = False
            ' Captions come from Traducs.Traducs.Traduc by numeric key. Changing a key changes the
            ' header text, not the column bound.
            .Columns("Cod_Articulo").Header.Caption = Traducs.Traducs.Traduc(4347)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("Uds").Header.Caption = Traducs.Traducs.Traduc(3813)
            .Columns("Lote").Header.Caption = Traducs.Traducs.Traduc(3444)
            .Columns("Trazabilidad").Header.Caption = Traducs.Traducs.Traduc(4348)
        End With

        ' UG2's top band cannot be edited at all, whatever the column restrictions say. Only the
        ' child band can take input.
        Dim oBandaCab As UltraGridBand = UG2.DisplayLayout.Bands(0)
        oBandaCab.Override.AllowAddNew = AllowAddNew.No
        oBandaCab.Override.AllowDelete = DefaultableBoolean.False
        oBandaCab.Override.AllowUpdate = DefaultableBoolean.False
        ' With CheckOnExpand, a row shows its expansion indicator only once it has been checked
        ' for child rows, so rows without lots do not display one.
        oBandaCab.Override.ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
        ' AllowUpdate is left unset here, unlike band 0. That keeps UdsSeleccionadas in the lot
        ' rows editable, while add and delete stay blocked.
        Dim oBandaLin As UltraGridBand = UG2.DisplayLayout.Bands(1)
        oBandaLin.Override.AllowAddNew = AllowAddNew.No
        oBandaLin.Override.AllowDelete = DefaultableBoolean.False

        ' Refers to the same band object as oBandaCab. The new name only groups the caption
        ' settings.
        Dim oBandaIngred As UltraGridBand = UG2.DisplayLayout.Bands(0)
        oBandaIngred.Columns("Uds").Header.Caption = Traducs.Traducs.Traduc(3813)
        oBandaIngred.Columns("CodArticulo").Header.Caption = Traducs.Traducs.Traduc(3853)
        oBandaIngred.Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
        oBandaIngred.Columns("UdsAsignadas").Header.Caption = Traducs.Traducs.Traduc(4349)
        oBandaIngred.Columns("Trazabilidad").Header.Caption = Traducs.Traducs.Traduc(4348)

        ' Refers to the same band object as oBandaLin. Its column keys must match the band 1
        ' columns registered with moFocos above.
        Dim oBandaLotes As UltraGridBand = UG2.DisplayLayout.Bands(1)
        oBandaLotes.Columns("Lote").Header.Caption = Traducs.Traducs.Traduc(3444)
        oBandaLotes.Columns("UdsSeleccionadas").Header.Caption = Traducs.Traducs.Traduc(4350)
        oBandaLotes.Columns("StockActual").Header.Caption = Traducs.Traducs.Traduc(4311)
        oBandaLotes.Columns("FechaCaducidad").Header.Caption = Traducs.Traducs.Traduc(4351)
        oBandaLotes.Columns("Caducidad").Header.Caption = Traducs.Traducs.Traduc(4322)
        oBandaLotes.Columns("FechaConsumoPreferente").Header.Caption = Traducs.Traducs.Traduc(4352)
        oBandaLotes.Columns("ConsumoPreferente").Header.Caption = Traducs.Traducs.Traduc(4353)
        oBandaLotes.Columns("FechaEnvasado").Header.Caption = Traducs.Traducs.Traduc(4354)
        oBandaLotes.Columns("FechaProduccion").Header.Caption = Traducs.Traducs.Traduc(4355)
        oBandaLotes.Columns("Lugar_despiece").Header.Caption = Traducs.Traducs.Traduc(17714)
        oBandaLotes.Columns("Ruta").Header.Caption = Traducs.Traducs.Traduc(1059)
        oBandaLotes.Columns("Respuesta1").Header.Caption = Traducs.Traducs.Traduc(12776)
        oBandaLotes.Columns("Respuesta2").Header.Caption = Traducs.Traducs.Traduc(12778)
        oBandaLotes.Columns("Respuesta3").Header.Caption = Traducs.Traducs.Traduc(12779)
        oBandaLotes.Columns("Respuesta4").Header.Caption = Traducs.Traducs.Traduc(12780)
        oBandaLotes.Columns("Respuesta5").Header.Caption = Traducs.Traducs.Traduc(12781)
        oBandaLotes.Columns("Respuesta6").Header.Caption = Traducs.Traducs.Traduc(12782)
        oBandaLotes.Columns("Respuesta7").Header.Caption = Traducs.Traducs.Traduc(12783)
        oBandaLotes.Columns("Respuesta8").Header.Caption = Traducs.Traducs.Traduc(12784)
        oBandaLotes.Columns("Respuesta9").Header.Caption = Traducs.Traducs.Traduc(12785)
        oBandaLotes.Columns("Respuesta10").Header.Caption = Traducs.Traducs.Traduc(12777)
        oBandaLotes.Columns("Respuesta_Extensa").Header.Caption = Traducs.Traducs.Traduc(1058)
        UG2.ArribaAbajo = True
    End Sub

End Class
