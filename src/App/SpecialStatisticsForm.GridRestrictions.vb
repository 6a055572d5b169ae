' Registers the special statistics form's input editors and three hierarchical result grids with
' one zClsFoco instance, giving each editor and column a TipoRes value that matches its content:
' dates get FechaCorta, quantities Unidades, amounts PrecioParaTotal, percentages Porcentaje, and
' codes and descriptions Ninguna. ConfigureGridRestrictions works through three sections in turn.
' Each section registers its editors, then its grid through AddGrid, then the grid's columns level
' by level through AddGridR. One zClsRestriccion, with line deletion, modification and insertion
' all set to False, is handed to all three grids. Only after every registration does it pass the
' form to AsignarFiltrosEdicion and set the edit mode.
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaUtil.zModTipos
Imports CapaDatos.zModForm
Imports CapaDatos
Imports CapaDatos.zModGlobal
Imports CapaDatos.Configuracion
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Excel

Partial Public Class SpecialStatisticsForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Of the controls declared in this region, only BrandNumericEditor and Temporada are
    ''' registered with FocusController in this file. The buttons, total labels, exporter and save
    ''' dialog are not touched here.
    ''' </summary>
    Friend WithEvents BrandActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BrandCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BrandNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents SubFamilyActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SubFamilyCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text editor registered as TipoRes.Texto in the third section. Grid2 also has a level-2
    ''' column keyed Temporada, but that column is registered through a separate AddGridR call.
    ''' </summary>
    Friend WithEvents Temporada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridExcelExporter As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents ArticleActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeasonActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExportActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BrandTotalLabel As System.Windows.Forms.Label
    Friend WithEvents BrandTotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SubFamilyTotalLabel As System.Windows.Forms.Label
    Friend WithEvents SubFamilyTotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ArticleTotalLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleTotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SeasonTotalLabel As System.Windows.Forms.Label
    Friend WithEvents SeasonTotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ExtraCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraCaptionFormat As CapaUtil.TellaNoLabelFormat

#End Region

#Region " DECLARACIONES "

    ''' <summary>
    ''' Declared WithEvents so the form can handle its events. Every editor and grid in the three
    ''' sections below is registered with this one instance, and the filters and edit mode are set
    ''' on it at the end of ConfigureGridRestrictions.
    ''' </summary>
    Private WithEvents FocusController As zClsFoco

#End Region

#Region " SETUP GRID "

    ''' <summary>
    ''' Registers 11 editors and 97 grid columns in all. Grid1 gets 10 columns on each of its three
    ''' levels (30), Grid2 gets 13, 13 and 11 (37), and Grid3 gets 10 on each level (30). A new
    ''' column needs its own AddGridR call with the right level number and a TipoRes matching what
    ''' the column holds.
    ''' </summary>
    Private Sub ConfigureGridRestrictions()

        ' Built once, then passed unchanged to each of the three AddGrid calls below, so all three
        ' grids are registered with the same object and the same three False flags.
        Dim restriccion As New zClsRestriccion(zModTipos.TipoRes.GridNoEditable)

        restriccion.GridPermitirBorrarLineas = False
        restriccion.GridPermitirModificarLineas = False
        restriccion.GridPermitirNuevasLineas = False

        'REFERENCIA MARGENES DE MARCA POR MARCAS
        FocusController.Add(NumericEditor1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.Add(NumericEditor2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The two date editors of this section are typed FechaCorta, while the two numeric editors
        ' above it are registered with Ninguna.
        FocusController.Add(FechaInicial, zModTipos.TipoRes.FechaCorta, Nothing, Nothing)
        FocusController.Add(DateEditor1, zModTipos.TipoRes.FechaCorta, Nothing, Nothing)

        ' The grid is registered before any of its columns, the same order used for Grid2 and
        ' Grid3.
        FocusController.AddGrid(Grid1, zModTipos.TipoRes.GridEditable, restriccion)

        ' Calls without a leading number register the level whose keys end in _Marca. The calls
        ' with 1 and 2 below register the levels whose keys end in _SubFam and _Articulo.
        FocusController.AddGridR(Grid1, "Marca", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "UniVenta_Marca", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' The Imp, UPC and PMC amount columns use PrecioParaTotal and the PorcenBenef columns use
        ' Porcentaje. Each UPC and PMC column is followed by its ImpBenef amount and PorcenBenef
        ' percentage, a pattern repeated on every level of Grid1 and Grid3.
        FocusController.AddGridR(Grid1, "ImpVenta_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "UPC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "ImpBenefUPC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "PorcenBenefUPC_Marca", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "PMC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "ImpBenefPMC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid1, "PorcenBenefPMC_Marca", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        ' Descripcion is registered on every level of every grid. For those calls, the leading
        ' number is the only argument that differs.
        FocusController.AddGridR(1, Grid1, "SubFamilia", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "UniVenta_SubFam", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "ImpVenta_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "UPC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "ImpBenefUPC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "PorcenBenefUPC_SubFam", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "PMC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "ImpBenefPMC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid1, "PorcenBenefPMC_SubFam", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        ' Level 2 mirrors level 1 column for column, using _Articulo keys. A column added to one
        ' level of Grid1 has counterparts to consider on the other two levels.
        FocusController.AddGridR(2, Grid1, "Articulo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "UniVenta_Articulo", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "ImpVenta_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "UPC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "ImpBenefUPC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "PorcenBenefUPC_Articulo", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "PMC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "ImpBenefPMC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid1, "PorcenBenefPMC_Articulo", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        'EXISTENCIAS POR MARCA
        FocusController.Add(NumericEditor4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.Add(NumericEditor3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Same layout as the first section: two numeric editors typed Ninguna and two short-date
        ' editors.
        FocusController.Add(DateEditor3, zModTipos.TipoRes.FechaCorta, Nothing, Nothing)
        FocusController.Add(DateEditor2, zModTipos.TipoRes.FechaCorta, Nothing, Nothing)

        ' Grid2 receives the same restriccion instance as Grid1.
        FocusController.AddGrid(Grid2, zModTipos.TipoRes.GridEditable, restriccion)

        ' Unlike Grid1, the top-level keys of Grid2 carry no suffix. They add StockActual plus
        ' Temp1 to Temp4 and TempResto, all typed Unidades.
        FocusController.AddGridR(Grid2, "Marca", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "UdsCompra", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "UPC", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "PMC", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "UdsVenta", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "ImpVenta", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "StockActual", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "Temp1", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "Temp2", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "Temp3", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "Temp4", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(Grid2, "TempResto", zModTipos.TipoRes.Unidades, Nothing, Nothing)

        ' Level 1 repeats the top level's layout with SubFam appended to most keys. Temp1 to Temp4
        ' and TempResto keep identical keys on both levels, so for those the level number is the
        ' only distinguishing argument.
        FocusController.AddGridR(1, Grid2, "SubFamilia", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "UdsCompraSubFam", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "UPCSubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "PMCSubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "UdsVentaSubFam", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "ImpVentaSubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "StockActualSubFam", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "Temp1", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "Temp2", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "Temp3", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "Temp4", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(1, Grid2, "TempResto", zModTipos.TipoRes.Unidades, Nothing, Nothing)

        ' Level 2 differs from the two levels above. It has no Temp columns and adds Definicion1,
        ' Definicion2 and Temporada as Ninguna columns, giving 11 columns instead of 13.
        FocusController.AddGridR(2, Grid2, "Articulo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "Definicion1", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "Definicion2", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "UdsCompraArt", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "UPCArt", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "PMCArt", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "UdsVentaArt", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "ImpVentaArt", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "StockActualArt", zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusController.AddGridR(2, Grid2, "Temporada", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        'REFERENCIA MARGENES DE MARCA POR MARCAS TEMPORADA
        FocusController.Add(BrandNumericEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.Add(NumericEditor5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Temporada is the only control registered as Texto in this method. This section has two
        ' numeric editors and this text editor, and no date editors.
        FocusController.Add(Temporada, zModTipos.TipoRes.Texto, Nothing, Nothing)

        ' Grid3 is given the same restriccion object as the other two grids.
        FocusController.AddGrid(Grid3, zModTipos.TipoRes.GridEditable, restriccion)

        FocusController.AddGridR(Grid3, "Marca", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Grid3 swaps Grid1's UniVenta_Marca and ImpVenta_Marca for ImpTemporadaMarca and
        ' ImpFueraTemporadaMarca, with no underscore before Marca. Its other eight keys match
        ' Grid1's top level exactly, so renaming a key in one grid's calls leaves the other grid's
        ' calls as they are.
        FocusController.AddGridR(Grid3, "ImpTemporadaMarca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "ImpFueraTemporadaMarca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "UPC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "ImpBenefUPC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "PorcenBenefUPC_Marca", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "PMC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "ImpBenefPMC_Marca", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(Grid3, "PorcenBenefPMC_Marca", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        FocusController.AddGridR(1, Grid3, "SubFamilia", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "ImpTemporadaSubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "ImpFueraTemporadaSubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "UPC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "ImpBenefUPC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "PorcenBenefUPC_SubFam", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "PMC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "ImpBenefPMC_SubFam", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(1, Grid3, "PorcenBenefPMC_SubFam", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        ' Level 2 follows the same pattern with Articulo keys. As on the other levels, the two
        ' Temporada amount keys have no underscore before the suffix.
        FocusController.AddGridR(2, Grid3, "Articulo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "Descripcion", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "ImpTemporadaArticulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "ImpFueraTemporadaArticulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "UPC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "ImpBenefUPC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "PorcenBenefUPC_Articulo", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "PMC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        FocusController.AddGridR(2, Grid3, "ImpBenefPMC_Articulo", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        ' This is the last column registration. The filter and edit-mode calls that follow run
        ' once, after all 11 editors and 97 columns are registered, so any new registration
        ' belongs above them.
        FocusController.AddGridR(2, Grid3, "PorcenBenefPMC_Articulo", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        'ASIGNAMOS FILTROS
        FocusController.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        'ASIGNAMOS MODO DE EDICION
        FocusController.AsignarModoEdicion(zModTipos.TipoModoMto.xLibre, True)

    End Sub

#End Region

End Class
