Partial Class SpecialStatisticsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtMarca1", -1)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniVenta_Marca")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVenta_Marca")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Marca")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Marca")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefUPC_Marca")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefUPC_Marca")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefPMC_Marca")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefPMC_Marca")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtMarca1_DtSubFamilia1")
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtMarca1_DtSubFamilia1", 0)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniVenta_SubFam")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVenta_SubFam")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_SubFam")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_SubFam")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefUPC_SubFam")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefUPC_SubFam")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefPMC_SubFam")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefPMC_SubFam")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtSubFamilia1_DtArticulos1")
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtSubFamilia1_DtArticulos1", 1)
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniVenta_Articulo")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVenta_Articulo")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Articulo")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Articulo")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefUPC_Articulo")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefUPC_Articulo")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefPMC_Articulo")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefPMC_Articulo")
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha11 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha12 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha13 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha14 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim UltraGridBand17 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtMarcaDos", -1)
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCompra")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsVenta")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVenta")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StockActual")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp1")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp2")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp3")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp4")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TempResto")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtMarcaDos_DtSubFamiliaDos")
        Dim UltraGridBand18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtMarcaDos_DtSubFamiliaDos", 0)
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCompraSubFam")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPCSubFam")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMCSubFam")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsVentaSubFam")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVentaSubFam")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StockActualSubFam")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp1")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp2")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp3")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temp4")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TempResto")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtSubFamiliaDos_DtArticulosDos")
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtSubFamiliaDos_DtArticulosDos", 1)
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Definicion1")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Definicion2")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCompraArt")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPCArt")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMCArt")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsVentaArt")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVentaArt")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StockActualArt")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtMarcaTres", -1)
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpTemporadaMarca")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpFueraTemporadaMarca")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Marca")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Marca")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefUPC_Marca")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefUPC_Marca")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefPMC_Marca")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefPMC_Marca")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtMarcaTres_DtSubFamiliaTres")
        Dim UltraGridBand21 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtMarcaTres_DtSubFamiliaTres", 0)
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpTemporadaSubFam")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpFueraTemporadaSubFam")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_SubFam")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_SubFam")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefUPC_SubFam")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefUPC_SubFam")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefPMC_SubFam")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefPMC_SubFam")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtSubFamiliaTres_DtArticulos11")
        Dim UltraGridBand22 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtSubFamiliaTres_DtArticulos11", 1)
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpTemporadaArticulo")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpFueraTemporadaArticulo")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Articulo")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Articulo")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefUPC_Articulo")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefUPC_Articulo")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorcenBenefPMC_Articulo")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpBenefPMC_Articulo")
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ArticleActionButton = New CapaUtil.TellaNoBotonClick()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelFormat2 = New CapaUtil.TellaNoLabelFormat()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelFormat3 = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelFormat4 = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelFormat5 = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelFormat6 = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelFormat7 = New CapaUtil.TellaNoLabelFormat()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Importe = New CapaUtil.TellaNoLabelFormat()
        Me.Caption3 = New System.Windows.Forms.Label()
        Me.LabelFormat1 = New CapaUtil.TellaNoLabelFormat()
        Me.Grid1 = New CapaUtil.TellaNoGrid()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me._components)
        Me.SpecialStatisticsDataSet = New CapaDatos.DsEstadisticaEspecial()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonClick3 = New CapaUtil.TellaNoBotonClick()
        Me.ButtonClick4 = New CapaUtil.TellaNoBotonClick()
        Me.NumericEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonClick2 = New CapaUtil.TellaNoBotonClick()
        Me.Caption2 = New System.Windows.Forms.Label()
        Me.NumericEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonClick1 = New CapaUtil.TellaNoBotonClick()
        Me.DateEditor1 = New CapaUtil.TellaNoEditorFecha()
        Me.Caption1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SeasonActionButton = New CapaUtil.TellaNoBotonClick()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LabelFormat8 = New CapaUtil.TellaNoLabelFormat()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LabelFormat9 = New CapaUtil.TellaNoLabelFormat()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelFormat10 = New CapaUtil.TellaNoLabelFormat()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelFormat11 = New CapaUtil.TellaNoLabelFormat()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelFormat12 = New CapaUtil.TellaNoLabelFormat()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LabelFormat13 = New CapaUtil.TellaNoLabelFormat()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonClick5 = New CapaUtil.TellaNoBotonClick()
        Me.ButtonClick6 = New CapaUtil.TellaNoBotonClick()
        Me.NumericEditor3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonClick7 = New CapaUtil.TellaNoBotonClick()
        Me.Caption4 = New System.Windows.Forms.Label()
        Me.NumericEditor4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonClick8 = New CapaUtil.TellaNoBotonClick()
        Me.DateEditor2 = New CapaUtil.TellaNoEditorFecha()
        Me.Caption5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DateEditor3 = New CapaUtil.TellaNoEditorFecha()
        Me.Grid2 = New CapaUtil.TellaNoGrid()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me._components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ExportActionButton = New CapaUtil.TellaNoBotonClick()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelFormat14 = New CapaUtil.TellaNoLabelFormat()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelFormat15 = New CapaUtil.TellaNoLabelFormat()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LabelFormat16 = New CapaUtil.TellaNoLabelFormat()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LabelFormat17 = New CapaUtil.TellaNoLabelFormat()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LabelFormat18 = New CapaUtil.TellaNoLabelFormat()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LabelFormat19 = New CapaUtil.TellaNoLabelFormat()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LabelFormat20 = New CapaUtil.TellaNoLabelFormat()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LabelFormat21 = New CapaUtil.TellaNoLabelFormat()
        Me.Grid3 = New CapaUtil.TellaNoGrid()
        Me.ProductBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Temporada = New CapaUtil.TellaNoEditorTexto()
        Me.Caption6 = New System.Windows.Forms.Label()
        Me.ButtonClick9 = New CapaUtil.TellaNoBotonClick()
        Me.ButtonClick10 = New CapaUtil.TellaNoBotonClick()
        Me.ButtonClick11 = New CapaUtil.TellaNoBotonClick()
        Me.NumericEditor5 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.BrandActionButton = New CapaUtil.TellaNoBotonClick()
        Me.BrandCaptionLabel = New System.Windows.Forms.Label()
        Me.BrandNumericEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.SubFamilyActionButton = New CapaUtil.TellaNoBotonClick()
        Me.SubFamilyCaptionLabel = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabEditor1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.GridExcelExporter = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me._components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ExtraCaptionLabel = New System.Windows.Forms.Label()
        Me.ExtraCaptionFormat = New CapaUtil.TellaNoLabelFormat()
        Me.SeasonTotalLabel = New System.Windows.Forms.Label()
        Me.SeasonTotalFormat = New CapaUtil.TellaNoLabelFormat()
        Me.SubFamilyTotalLabel = New System.Windows.Forms.Label()
        Me.SubFamilyTotalFormat = New CapaUtil.TellaNoLabelFormat()
        Me.ArticleTotalLabel = New System.Windows.Forms.Label()
        Me.ArticleTotalFormat = New CapaUtil.TellaNoLabelFormat()
        Me.BrandTotalLabel = New System.Windows.Forms.Label()
        Me.BrandTotalFormat = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialStatisticsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Temporada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandNumericEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEditor1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 710)
        Me.PanelPie.Size = New System.Drawing.Size(988, 0)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabEditor1)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 710)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabEditor1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ArticleActionButton)
        Me.UltraTabPageControl1.Controls.Add(Me.Label10)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat2)
        Me.UltraTabPageControl1.Controls.Add(Me.Label9)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat3)
        Me.UltraTabPageControl1.Controls.Add(Me.Label8)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat4)
        Me.UltraTabPageControl1.Controls.Add(Me.Label5)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat5)
        Me.UltraTabPageControl1.Controls.Add(Me.Label4)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat6)
        Me.UltraTabPageControl1.Controls.Add(Me.Label3)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat7)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.Importe)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption3)
        Me.UltraTabPageControl1.Controls.Add(Me.LabelFormat1)
        Me.UltraTabPageControl1.Controls.Add(Me.Grid1)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(972, 677)
        '
        'ArticleActionButton
        '
        Me.ArticleActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleActionButton.CausesValidation = False
        Me.ArticleActionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleActionButton.Location = New System.Drawing.Point(848, 631)
        Me.ArticleActionButton.Name = "BtnExportar1"
        Me.ArticleActionButton.Size = New System.Drawing.Size(107, 28)
        Me.ArticleActionButton.TabIndex = 83
        Me.ArticleActionButton.TabStop = False
        Me.ArticleActionButton.Text = "Exportar Excel"
        Me.ArticleActionButton.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(749, 626)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 14)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "%benef."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat2
        '
        Me.LabelFormat2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat2.Location = New System.Drawing.Point(748, 641)
        Me.LabelFormat2.Name = "PorcenPMC"
        Me.LabelFormat2.Size = New System.Drawing.Size(64, 18)
        Me.LabelFormat2.TabIndex = 81
        Me.LabelFormat2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat2.Value = Nothing
        Me.LabelFormat2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(643, 626)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 14)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "Imp.Benef.PMC"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat3
        '
        Me.LabelFormat3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat3.Location = New System.Drawing.Point(642, 641)
        Me.LabelFormat3.Name = "PMCBenef"
        Me.LabelFormat3.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat3.TabIndex = 79
        Me.LabelFormat3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat3.Value = Nothing
        Me.LabelFormat3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat3.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(537, 626)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 14)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "PMC"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat4
        '
        Me.LabelFormat4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat4.Location = New System.Drawing.Point(536, 641)
        Me.LabelFormat4.Name = "PMC"
        Me.LabelFormat4.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat4.TabIndex = 77
        Me.LabelFormat4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat4.Value = Nothing
        Me.LabelFormat4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat4.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(467, 626)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 14)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "%Benef."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat5
        '
        Me.LabelFormat5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat5.Location = New System.Drawing.Point(466, 641)
        Me.LabelFormat5.Name = "PorcenUPC"
        Me.LabelFormat5.Size = New System.Drawing.Size(64, 18)
        Me.LabelFormat5.TabIndex = 75
        Me.LabelFormat5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat5.Value = Nothing
        Me.LabelFormat5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat5.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(361, 626)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 14)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Imp.Benef UPC"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat6
        '
        Me.LabelFormat6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat6.Location = New System.Drawing.Point(360, 641)
        Me.LabelFormat6.Name = "UPCBenef"
        Me.LabelFormat6.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat6.TabIndex = 73
        Me.LabelFormat6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat6.Value = Nothing
        Me.LabelFormat6.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat6.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(255, 626)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 14)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "UPC"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat7
        '
        Me.LabelFormat7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat7.Location = New System.Drawing.Point(254, 641)
        Me.LabelFormat7.Name = "UPC"
        Me.LabelFormat7.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat7.TabIndex = 71
        Me.LabelFormat7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat7.Value = Nothing
        Me.LabelFormat7.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat7.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(149, 626)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 14)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Importe Venta"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Importe
        '
        Me.Importe.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Importe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Importe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe.Location = New System.Drawing.Point(148, 641)
        Me.Importe.Name = "Importe"
        Me.Importe.Size = New System.Drawing.Size(100, 18)
        Me.Importe.TabIndex = 69
        Me.Importe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Importe.Value = Nothing
        Me.Importe.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.Importe.VerFechaLimite = New Date(CType(0, Long))
        '
        'Caption3
        '
        Me.Caption3.AutoSize = True
        Me.Caption3.BackColor = System.Drawing.Color.White
        Me.Caption3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption3.Location = New System.Drawing.Point(43, 626)
        Me.Caption3.Name = "LblEntradas"
        Me.Caption3.Size = New System.Drawing.Size(58, 14)
        Me.Caption3.TabIndex = 68
        Me.Caption3.Text = "Unidades"
        Me.Caption3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat1
        '
        Me.LabelFormat1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat1.Location = New System.Drawing.Point(42, 641)
        Me.LabelFormat1.Name = "Unidades"
        Me.LabelFormat1.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat1.TabIndex = 67
        Me.LabelFormat1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat1.Value = Nothing
        Me.LabelFormat1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Grid1
        '
        Me.Grid1.ArribaAbajo = False
        Me.Grid1.AsignarLayoutEdicion = False
        Me.Grid1.AsignarLayoutLectura = True
        Me.Grid1.BloquearEdicion = False
        Me.Grid1.DataSource = Me.BindingSource1
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn20.Header.VisiblePosition = 6
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn22.Header.VisiblePosition = 8
        UltraGridColumn23.Header.VisiblePosition = 9
        UltraGridColumn24.Header.VisiblePosition = 10
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        UltraGridColumn25.Header.VisiblePosition = 0
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn27.Header.VisiblePosition = 2
        UltraGridColumn28.Header.VisiblePosition = 3
        UltraGridColumn29.Header.VisiblePosition = 4
        UltraGridColumn30.Header.VisiblePosition = 5
        UltraGridColumn31.Header.VisiblePosition = 6
        UltraGridColumn32.Header.VisiblePosition = 7
        UltraGridColumn33.Header.VisiblePosition = 8
        UltraGridColumn34.Header.VisiblePosition = 9
        UltraGridColumn35.Header.VisiblePosition = 10
        UltraGridColumn36.Header.VisiblePosition = 11
        UltraGridColumn37.Header.VisiblePosition = 12
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37})
        UltraGridColumn38.Header.VisiblePosition = 0
        UltraGridColumn39.Header.VisiblePosition = 1
        UltraGridColumn40.Header.VisiblePosition = 2
        UltraGridColumn41.Header.VisiblePosition = 3
        UltraGridColumn42.Header.VisiblePosition = 4
        UltraGridColumn43.Header.VisiblePosition = 5
        UltraGridColumn44.Header.VisiblePosition = 6
        UltraGridColumn45.Header.VisiblePosition = 7
        UltraGridColumn46.Header.VisiblePosition = 8
        UltraGridColumn47.Header.VisiblePosition = 9
        UltraGridColumn48.Header.VisiblePosition = 10
        UltraGridColumn49.Header.VisiblePosition = 11
        UltraGridColumn50.Header.VisiblePosition = 12
        UltraGridColumn51.Header.VisiblePosition = 13
        UltraGridBand16.Columns.AddRange(New Object() {UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51})
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Me.Grid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance97.BackColor = System.Drawing.Color.Lavender
        Appearance97.BackColor2 = System.Drawing.Color.SlateGray
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance97.FontData.BoldAsString = "True"
        Appearance97.FontData.Name = "Arial"
        Appearance97.FontData.SizeInPoints = 9.0!
        Appearance97.ForeColor = System.Drawing.Color.Black
        Appearance97.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance97
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance98.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid1.DisplayLayout.Override.RowAlternateAppearance = Appearance98
        Appearance99.BackColor = System.Drawing.Color.Lavender
        Appearance99.ForeColor = System.Drawing.Color.Black
        Me.Grid1.DisplayLayout.Override.RowAppearance = Appearance99
        Appearance100.BackColor = System.Drawing.Color.Lavender
        Me.Grid1.DisplayLayout.Override.RowSelectorAppearance = Appearance100
        Me.Grid1.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance101.BackColor = System.Drawing.Color.SlateGray
        Appearance101.FontData.BoldAsString = "True"
        Appearance101.FontData.Name = "Arial"
        Appearance101.FontData.SizeInPoints = 9.0!
        Appearance101.ForeColor = System.Drawing.Color.White
        Me.Grid1.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance101
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid1.Location = New System.Drawing.Point(6, 81)
        Me.Grid1.Name = "Grid"
        Me.Grid1.Size = New System.Drawing.Size(949, 540)
        Me.Grid1.TabIndex = 66
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DtMarca1"
        Me.BindingSource1.DataSource = Me.SpecialStatisticsDataSet
        '
        'SpecialStatisticsDataSet
        '
        Me.SpecialStatisticsDataSet.DataSetName = "DsEstadisticaEspecial"
        Me.SpecialStatisticsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ButtonClick3)
        Me.Panel2.Controls.Add(Me.ButtonClick4)
        Me.Panel2.Controls.Add(Me.NumericEditor2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.ButtonClick2)
        Me.Panel2.Controls.Add(Me.Caption2)
        Me.Panel2.Controls.Add(Me.NumericEditor1)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.ButtonClick1)
        Me.Panel2.Controls.Add(Me.DateEditor1)
        Me.Panel2.Controls.Add(Me.Caption1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.FechaInicial)
        Me.Panel2.Location = New System.Drawing.Point(6, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(949, 72)
        Me.Panel2.TabIndex = 66
        '
        'ButtonClick3
        '
        Me.ButtonClick3.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick3.CausesValidation = False
        Me.ButtonClick3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick3.Location = New System.Drawing.Point(813, 37)
        Me.ButtonClick3.Name = "Salir"
        Me.ButtonClick3.Size = New System.Drawing.Size(107, 28)
        Me.ButtonClick3.TabIndex = 76
        Me.ButtonClick3.TabStop = False
        Me.ButtonClick3.Text = "Salir"
        Me.ButtonClick3.UseVisualStyleBackColor = True
        '
        'ButtonClick4
        '
        Me.ButtonClick4.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick4.CausesValidation = False
        Me.ButtonClick4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick4.Location = New System.Drawing.Point(813, 5)
        Me.ButtonClick4.Name = "Buscar"
        Me.ButtonClick4.Size = New System.Drawing.Size(107, 28)
        Me.ButtonClick4.TabIndex = 75
        Me.ButtonClick4.TabStop = False
        Me.ButtonClick4.Text = "Buscar"
        Me.ButtonClick4.UseVisualStyleBackColor = True
        '
        'NumericEditor2
        '
        Me.NumericEditor2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericEditor2.Location = New System.Drawing.Point(123, 36)
        Me.NumericEditor2.Name = "MarcaFin"
        Me.NumericEditor2.Size = New System.Drawing.Size(67, 22)
        Me.NumericEditor2.TabIndex = 71
        Me.NumericEditor2.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 15)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Marca Final"
        '
        'ButtonClick2
        '
        Me.ButtonClick2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick2.CausesValidation = False
        Me.ButtonClick2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonClick2.Location = New System.Drawing.Point(196, 36)
        Me.ButtonClick2.Name = "BuscarMarcaFin"
        Me.ButtonClick2.Size = New System.Drawing.Size(43, 22)
        Me.ButtonClick2.TabIndex = 73
        Me.ButtonClick2.TabStop = False
        Me.ButtonClick2.Text = ". . ."
        Me.ButtonClick2.UseVisualStyleBackColor = True
        '
        'Caption2
        '
        Me.Caption2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Caption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Caption2.Location = New System.Drawing.Point(245, 36)
        Me.Caption2.Name = "LblMarcaFin"
        Me.Caption2.Size = New System.Drawing.Size(278, 22)
        Me.Caption2.TabIndex = 74
        Me.Caption2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericEditor1
        '
        Me.NumericEditor1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericEditor1.Location = New System.Drawing.Point(123, 9)
        Me.NumericEditor1.Name = "MarcaIni"
        Me.NumericEditor1.Size = New System.Drawing.Size(67, 22)
        Me.NumericEditor1.TabIndex = 0
        Me.NumericEditor1.Value = Nothing
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Marca Inicial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(547, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'ButtonClick1
        '
        Me.ButtonClick1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick1.CausesValidation = False
        Me.ButtonClick1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonClick1.Location = New System.Drawing.Point(196, 9)
        Me.ButtonClick1.Name = "BuscarMarcaIni"
        Me.ButtonClick1.Size = New System.Drawing.Size(43, 22)
        Me.ButtonClick1.TabIndex = 53
        Me.ButtonClick1.TabStop = False
        Me.ButtonClick1.Text = ". . ."
        Me.ButtonClick1.UseVisualStyleBackColor = True
        '
        'DateEditor1
        '
        Appearance102.BackColor = System.Drawing.Color.White
        Appearance102.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor1.Appearance = Appearance102
        Me.DateEditor1.DataFilter = ZFiltroGridFecha11
        Me.DateEditor1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateEditor1.Location = New System.Drawing.Point(641, 36)
        Me.DateEditor1.Name = "FechaFinal"
        Me.DateEditor1.Size = New System.Drawing.Size(102, 22)
        Me.DateEditor1.TabIndex = 2
        '
        'Caption1
        '
        Me.Caption1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Caption1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Caption1.Location = New System.Drawing.Point(245, 9)
        Me.Caption1.Name = "LblMarcaIni"
        Me.Caption1.Size = New System.Drawing.Size(278, 22)
        Me.Caption1.TabIndex = 54
        Me.Caption1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(547, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 15)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Fecha Inicial"
        '
        'FechaInicial
        '
        Appearance103.BackColor = System.Drawing.Color.White
        Appearance103.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicial.Appearance = Appearance103
        Me.FechaInicial.DataFilter = ZFiltroGridFecha12
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FechaInicial.Location = New System.Drawing.Point(641, 12)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(102, 22)
        Me.FechaInicial.TabIndex = 1
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.BrandTotalLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.BrandTotalFormat)
        Me.UltraTabPageControl2.Controls.Add(Me.SubFamilyTotalLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.SubFamilyTotalFormat)
        Me.UltraTabPageControl2.Controls.Add(Me.ArticleTotalLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.ArticleTotalFormat)
        Me.UltraTabPageControl2.Controls.Add(Me.SeasonTotalLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.SeasonTotalFormat)
        Me.UltraTabPageControl2.Controls.Add(Me.ExtraCaptionLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.ExtraCaptionFormat)
        Me.UltraTabPageControl2.Controls.Add(Me.SeasonActionButton)
        Me.UltraTabPageControl2.Controls.Add(Me.Label20)
        Me.UltraTabPageControl2.Controls.Add(Me.LabelFormat8)
        Me.UltraTabPageControl2.Controls.Add(Me.Label21)
        Me.UltraTabPageControl2.Controls.Add(Me.LabelFormat9)
        Me.UltraTabPageControl2.Controls.Add(Me.Label13)
        Me.UltraTabPageControl2.Controls.Add(Me.LabelFormat10)
        Me.UltraTabPageControl2.Controls.Add(Me.Label16)
        Me.UltraTabPageControl2.Controls.Add(Me.LabelFormat11)
        Me.UltraTabPageControl2.Controls.Add(Me.Label18)
        Me.UltraTabPageControl2.Controls.Add(Me.LabelFormat12)
        Me.UltraTabPageControl2.Controls.Add(Me.Label19)
        Me.UltraTabPageControl2.Controls.Add(Me.LabelFormat13)
        Me.UltraTabPageControl2.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl2.Controls.Add(Me.Grid2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(972, 677)
        '
        'SeasonActionButton
        '
        Me.SeasonActionButton.BackColor = System.Drawing.Color.Transparent
        Me.SeasonActionButton.CausesValidation = False
        Me.SeasonActionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeasonActionButton.Location = New System.Drawing.Point(893, 617)
        Me.SeasonActionButton.Name = "BtnExportar2"
        Me.SeasonActionButton.Size = New System.Drawing.Size(62, 47)
        Me.SeasonActionButton.TabIndex = 87
        Me.SeasonActionButton.TabStop = False
        Me.SeasonActionButton.Text = "Exportar Excel"
        Me.SeasonActionButton.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(191, 658)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 14)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "Stock Actual"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat8
        '
        Me.LabelFormat8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat8.Location = New System.Drawing.Point(266, 655)
        Me.LabelFormat8.Name = "StockActual"
        Me.LabelFormat8.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat8.TabIndex = 85
        Me.LabelFormat8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat8.Value = Nothing
        Me.LabelFormat8.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat8.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(191, 636)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 14)
        Me.Label21.TabIndex = 84
        Me.Label21.Text = "Imp.Venta"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat9
        '
        Me.LabelFormat9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat9.Location = New System.Drawing.Point(266, 633)
        Me.LabelFormat9.Name = "ImporteVenta"
        Me.LabelFormat9.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat9.TabIndex = 83
        Me.LabelFormat9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat9.Value = Nothing
        Me.LabelFormat9.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat9.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(191, 615)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 14)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "Uds.Venta"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat10
        '
        Me.LabelFormat10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat10.Location = New System.Drawing.Point(266, 612)
        Me.LabelFormat10.Name = "UnidadesVenta"
        Me.LabelFormat10.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat10.TabIndex = 81
        Me.LabelFormat10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat10.Value = Nothing
        Me.LabelFormat10.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat10.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 658)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 14)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "PMC"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat11
        '
        Me.LabelFormat11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat11.Location = New System.Drawing.Point(87, 655)
        Me.LabelFormat11.Name = "PMC2"
        Me.LabelFormat11.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat11.TabIndex = 79
        Me.LabelFormat11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat11.Value = Nothing
        Me.LabelFormat11.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat11.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 636)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 14)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "UPC"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat12
        '
        Me.LabelFormat12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat12.Location = New System.Drawing.Point(87, 633)
        Me.LabelFormat12.Name = "UPC2"
        Me.LabelFormat12.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat12.TabIndex = 77
        Me.LabelFormat12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat12.Value = Nothing
        Me.LabelFormat12.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat12.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(10, 615)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 14)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "Uds.Compra"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat13
        '
        Me.LabelFormat13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat13.Location = New System.Drawing.Point(87, 612)
        Me.LabelFormat13.Name = "UnidadesCompra"
        Me.LabelFormat13.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat13.TabIndex = 75
        Me.LabelFormat13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat13.Value = Nothing
        Me.LabelFormat13.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat13.VerFechaLimite = New Date(CType(0, Long))
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonClick5)
        Me.Panel1.Controls.Add(Me.ButtonClick6)
        Me.Panel1.Controls.Add(Me.NumericEditor3)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.ButtonClick7)
        Me.Panel1.Controls.Add(Me.Caption4)
        Me.Panel1.Controls.Add(Me.NumericEditor4)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.ButtonClick8)
        Me.Panel1.Controls.Add(Me.DateEditor2)
        Me.Panel1.Controls.Add(Me.Caption5)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.DateEditor3)
        Me.Panel1.Location = New System.Drawing.Point(6, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(949, 72)
        Me.Panel1.TabIndex = 68
        '
        'ButtonClick5
        '
        Me.ButtonClick5.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick5.CausesValidation = False
        Me.ButtonClick5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick5.Location = New System.Drawing.Point(813, 37)
        Me.ButtonClick5.Name = "Salir2"
        Me.ButtonClick5.Size = New System.Drawing.Size(107, 28)
        Me.ButtonClick5.TabIndex = 76
        Me.ButtonClick5.TabStop = False
        Me.ButtonClick5.Text = "Salir"
        Me.ButtonClick5.UseVisualStyleBackColor = True
        '
        'ButtonClick6
        '
        Me.ButtonClick6.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick6.CausesValidation = False
        Me.ButtonClick6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick6.Location = New System.Drawing.Point(813, 5)
        Me.ButtonClick6.Name = "Buscar2"
        Me.ButtonClick6.Size = New System.Drawing.Size(107, 28)
        Me.ButtonClick6.TabIndex = 75
        Me.ButtonClick6.TabStop = False
        Me.ButtonClick6.Text = "Buscar"
        Me.ButtonClick6.UseVisualStyleBackColor = True
        '
        'NumericEditor3
        '
        Me.NumericEditor3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericEditor3.Location = New System.Drawing.Point(123, 36)
        Me.NumericEditor3.Name = "MarcaFin2"
        Me.NumericEditor3.Size = New System.Drawing.Size(67, 22)
        Me.NumericEditor3.TabIndex = 71
        Me.NumericEditor3.Value = Nothing
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 15)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "Marca Final"
        '
        'ButtonClick7
        '
        Me.ButtonClick7.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick7.CausesValidation = False
        Me.ButtonClick7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonClick7.Location = New System.Drawing.Point(196, 36)
        Me.ButtonClick7.Name = "BuscarMarcaFin2"
        Me.ButtonClick7.Size = New System.Drawing.Size(43, 22)
        Me.ButtonClick7.TabIndex = 73
        Me.ButtonClick7.TabStop = False
        Me.ButtonClick7.Text = ". . ."
        Me.ButtonClick7.UseVisualStyleBackColor = True
        '
        'Caption4
        '
        Me.Caption4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Caption4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Caption4.Location = New System.Drawing.Point(245, 36)
        Me.Caption4.Name = "LblMarcaFin2"
        Me.Caption4.Size = New System.Drawing.Size(278, 22)
        Me.Caption4.TabIndex = 74
        Me.Caption4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericEditor4
        '
        Me.NumericEditor4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericEditor4.Location = New System.Drawing.Point(123, 9)
        Me.NumericEditor4.Name = "MarcaIni2"
        Me.NumericEditor4.Size = New System.Drawing.Size(67, 22)
        Me.NumericEditor4.TabIndex = 0
        Me.NumericEditor4.Value = Nothing
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 15)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Marca Inicial"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(547, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 15)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Fecha Final"
        '
        'ButtonClick8
        '
        Me.ButtonClick8.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick8.CausesValidation = False
        Me.ButtonClick8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonClick8.Location = New System.Drawing.Point(196, 9)
        Me.ButtonClick8.Name = "BuscarMarcaIni2"
        Me.ButtonClick8.Size = New System.Drawing.Size(43, 22)
        Me.ButtonClick8.TabIndex = 53
        Me.ButtonClick8.TabStop = False
        Me.ButtonClick8.Text = ". . ."
        Me.ButtonClick8.UseVisualStyleBackColor = True
        '
        'DateEditor2
        '
        Appearance104.BackColor = System.Drawing.Color.White
        Appearance104.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor2.Appearance = Appearance104
        Me.DateEditor2.DataFilter = ZFiltroGridFecha13
        Me.DateEditor2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateEditor2.Location = New System.Drawing.Point(641, 36)
        Me.DateEditor2.Name = "FechaFinal2"
        Me.DateEditor2.Size = New System.Drawing.Size(102, 22)
        Me.DateEditor2.TabIndex = 2
        '
        'Caption5
        '
        Me.Caption5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Caption5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Caption5.Location = New System.Drawing.Point(245, 9)
        Me.Caption5.Name = "LblMarcaIni2"
        Me.Caption5.Size = New System.Drawing.Size(278, 22)
        Me.Caption5.TabIndex = 54
        Me.Caption5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(547, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 15)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "Fecha Inicial"
        '
        'DateEditor3
        '
        Appearance105.BackColor = System.Drawing.Color.White
        Appearance105.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor3.Appearance = Appearance105
        Me.DateEditor3.DataFilter = ZFiltroGridFecha14
        Me.DateEditor3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateEditor3.Location = New System.Drawing.Point(641, 12)
        Me.DateEditor3.Name = "FechaInicial2"
        Me.DateEditor3.Size = New System.Drawing.Size(102, 22)
        Me.DateEditor3.TabIndex = 1
        '
        'Grid2
        '
        Me.Grid2.ArribaAbajo = False
        Me.Grid2.AsignarLayoutEdicion = False
        Me.Grid2.AsignarLayoutLectura = True
        Me.Grid2.BloquearEdicion = False
        Me.Grid2.DataSource = Me.BindingSource2
        UltraGridColumn52.Header.VisiblePosition = 0
        UltraGridColumn53.Header.VisiblePosition = 1
        UltraGridColumn54.Header.VisiblePosition = 2
        UltraGridColumn55.Header.VisiblePosition = 3
        UltraGridColumn56.Header.VisiblePosition = 4
        UltraGridColumn57.Header.VisiblePosition = 5
        UltraGridColumn58.Header.VisiblePosition = 6
        UltraGridColumn59.Header.VisiblePosition = 7
        UltraGridColumn60.Header.VisiblePosition = 8
        UltraGridColumn61.Header.VisiblePosition = 10
        UltraGridColumn62.Header.VisiblePosition = 11
        UltraGridColumn63.Header.VisiblePosition = 12
        UltraGridColumn64.Header.VisiblePosition = 13
        UltraGridColumn65.Header.VisiblePosition = 9
        UltraGridBand17.Columns.AddRange(New Object() {UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65})
        UltraGridColumn66.Header.VisiblePosition = 0
        UltraGridColumn67.Header.VisiblePosition = 1
        UltraGridColumn68.Header.VisiblePosition = 2
        UltraGridColumn69.Header.VisiblePosition = 3
        UltraGridColumn70.Header.VisiblePosition = 4
        UltraGridColumn71.Header.VisiblePosition = 5
        UltraGridColumn72.Header.VisiblePosition = 6
        UltraGridColumn73.Header.VisiblePosition = 7
        UltraGridColumn74.Header.VisiblePosition = 8
        UltraGridColumn75.Header.VisiblePosition = 9
        UltraGridColumn76.Header.VisiblePosition = 10
        UltraGridColumn77.Header.VisiblePosition = 12
        UltraGridColumn78.Header.VisiblePosition = 13
        UltraGridColumn79.Header.VisiblePosition = 14
        UltraGridColumn80.Header.VisiblePosition = 15
        UltraGridColumn81.Header.VisiblePosition = 11
        UltraGridBand18.Columns.AddRange(New Object() {UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81})
        UltraGridColumn82.Header.VisiblePosition = 0
        UltraGridColumn83.Header.VisiblePosition = 1
        UltraGridColumn84.Header.VisiblePosition = 2
        UltraGridColumn85.Header.VisiblePosition = 3
        UltraGridColumn86.Header.VisiblePosition = 4
        UltraGridColumn87.Header.VisiblePosition = 5
        UltraGridColumn88.Header.VisiblePosition = 6
        UltraGridColumn89.Header.VisiblePosition = 7
        UltraGridColumn90.Header.VisiblePosition = 8
        UltraGridColumn91.Header.VisiblePosition = 9
        UltraGridColumn92.Header.VisiblePosition = 10
        UltraGridColumn93.Header.VisiblePosition = 11
        UltraGridColumn94.Header.VisiblePosition = 12
        UltraGridColumn95.Header.VisiblePosition = 13
        UltraGridColumn96.Header.VisiblePosition = 14
        UltraGridColumn97.Header.VisiblePosition = 15
        UltraGridColumn98.Header.VisiblePosition = 16
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98})
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand17)
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand18)
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Me.Grid2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance106.BackColor = System.Drawing.Color.Lavender
        Appearance106.BackColor2 = System.Drawing.Color.SlateGray
        Appearance106.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance106.FontData.BoldAsString = "True"
        Appearance106.FontData.Name = "Arial"
        Appearance106.FontData.SizeInPoints = 9.0!
        Appearance106.ForeColor = System.Drawing.Color.Black
        Appearance106.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance106
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance107.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid2.DisplayLayout.Override.RowAlternateAppearance = Appearance107
        Appearance108.BackColor = System.Drawing.Color.Lavender
        Appearance108.ForeColor = System.Drawing.Color.Black
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance108
        Appearance109.BackColor = System.Drawing.Color.Lavender
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance109
        Me.Grid2.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance110.BackColor = System.Drawing.Color.SlateGray
        Appearance110.FontData.BoldAsString = "True"
        Appearance110.FontData.Name = "Arial"
        Appearance110.FontData.SizeInPoints = 9.0!
        Appearance110.ForeColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance110
        Me.Grid2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid2.Location = New System.Drawing.Point(6, 81)
        Me.Grid2.Name = "GridDos"
        Me.Grid2.Size = New System.Drawing.Size(949, 528)
        Me.Grid2.TabIndex = 67
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "DtMarcaDos"
        Me.BindingSource2.DataSource = Me.SpecialStatisticsDataSet
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.ExportActionButton)
        Me.UltraTabPageControl3.Controls.Add(Me.Label22)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat14)
        Me.UltraTabPageControl3.Controls.Add(Me.Label23)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat15)
        Me.UltraTabPageControl3.Controls.Add(Me.Label24)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat16)
        Me.UltraTabPageControl3.Controls.Add(Me.Label25)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat17)
        Me.UltraTabPageControl3.Controls.Add(Me.Label26)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat18)
        Me.UltraTabPageControl3.Controls.Add(Me.Label27)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat19)
        Me.UltraTabPageControl3.Controls.Add(Me.Label28)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat20)
        Me.UltraTabPageControl3.Controls.Add(Me.Label29)
        Me.UltraTabPageControl3.Controls.Add(Me.LabelFormat21)
        Me.UltraTabPageControl3.Controls.Add(Me.Grid3)
        Me.UltraTabPageControl3.Controls.Add(Me.Panel3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(972, 677)
        '
        'ExportActionButton
        '
        Me.ExportActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportActionButton.CausesValidation = False
        Me.ExportActionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportActionButton.Location = New System.Drawing.Point(848, 632)
        Me.ExportActionButton.Name = "BtnExportar3"
        Me.ExportActionButton.Size = New System.Drawing.Size(107, 28)
        Me.ExportActionButton.TabIndex = 101
        Me.ExportActionButton.TabStop = False
        Me.ExportActionButton.Text = "Exportar Excel"
        Me.ExportActionButton.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(757, 627)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 14)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "%Benef."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat14
        '
        Me.LabelFormat14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat14.Location = New System.Drawing.Point(756, 642)
        Me.LabelFormat14.Name = "PorcenPMC3"
        Me.LabelFormat14.Size = New System.Drawing.Size(64, 18)
        Me.LabelFormat14.TabIndex = 99
        Me.LabelFormat14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat14.Value = Nothing
        Me.LabelFormat14.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat14.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(651, 627)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(91, 14)
        Me.Label23.TabIndex = 98
        Me.Label23.Text = "Imp.Benef.PMC"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat15
        '
        Me.LabelFormat15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat15.Location = New System.Drawing.Point(650, 642)
        Me.LabelFormat15.Name = "ImpbenefPMC3"
        Me.LabelFormat15.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat15.TabIndex = 97
        Me.LabelFormat15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat15.Value = Nothing
        Me.LabelFormat15.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat15.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(545, 627)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 14)
        Me.Label24.TabIndex = 96
        Me.Label24.Text = "PMC"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat16
        '
        Me.LabelFormat16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat16.Location = New System.Drawing.Point(544, 642)
        Me.LabelFormat16.Name = "PMC3"
        Me.LabelFormat16.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat16.TabIndex = 95
        Me.LabelFormat16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat16.Value = Nothing
        Me.LabelFormat16.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat16.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(475, 627)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 14)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "%Benef."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat17
        '
        Me.LabelFormat17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat17.Location = New System.Drawing.Point(474, 642)
        Me.LabelFormat17.Name = "PorcenUPC3"
        Me.LabelFormat17.Size = New System.Drawing.Size(64, 18)
        Me.LabelFormat17.TabIndex = 93
        Me.LabelFormat17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat17.Value = Nothing
        Me.LabelFormat17.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat17.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(369, 627)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 14)
        Me.Label26.TabIndex = 92
        Me.Label26.Text = "Imp.Benef UPC"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat18
        '
        Me.LabelFormat18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat18.Location = New System.Drawing.Point(368, 642)
        Me.LabelFormat18.Name = "ImpbenefUPC3"
        Me.LabelFormat18.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat18.TabIndex = 91
        Me.LabelFormat18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat18.Value = Nothing
        Me.LabelFormat18.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat18.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(263, 627)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 14)
        Me.Label27.TabIndex = 90
        Me.Label27.Text = "UPC"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat19
        '
        Me.LabelFormat19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat19.Location = New System.Drawing.Point(262, 642)
        Me.LabelFormat19.Name = "UPC3"
        Me.LabelFormat19.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat19.TabIndex = 89
        Me.LabelFormat19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat19.Value = Nothing
        Me.LabelFormat19.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat19.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(157, 627)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(102, 14)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "Imp. Fuera Temp."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat20
        '
        Me.LabelFormat20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat20.Location = New System.Drawing.Point(156, 642)
        Me.LabelFormat20.Name = "ImporteFueraTemporada"
        Me.LabelFormat20.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat20.TabIndex = 87
        Me.LabelFormat20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat20.Value = Nothing
        Me.LabelFormat20.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat20.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(51, 627)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 14)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "Imp. Temporada"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFormat21
        '
        Me.LabelFormat21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat21.Location = New System.Drawing.Point(50, 642)
        Me.LabelFormat21.Name = "ImporteTemporada"
        Me.LabelFormat21.Size = New System.Drawing.Size(100, 18)
        Me.LabelFormat21.TabIndex = 85
        Me.LabelFormat21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormat21.Value = Nothing
        Me.LabelFormat21.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormat21.VerFechaLimite = New Date(CType(0, Long))
        '
        'Grid3
        '
        Me.Grid3.ArribaAbajo = False
        Me.Grid3.AsignarLayoutEdicion = False
        Me.Grid3.AsignarLayoutLectura = True
        Me.Grid3.BloquearEdicion = False
        Me.Grid3.DataSource = Me.ProductBindingSource
        UltraGridColumn99.Header.VisiblePosition = 0
        UltraGridColumn100.Header.VisiblePosition = 1
        UltraGridColumn101.Header.VisiblePosition = 2
        UltraGridColumn101.MaskInput = "{LOC}{double:-10.2}"
        UltraGridColumn102.Header.VisiblePosition = 3
        UltraGridColumn103.Header.VisiblePosition = 4
        UltraGridColumn104.Header.VisiblePosition = 5
        UltraGridColumn105.Header.VisiblePosition = 6
        UltraGridColumn106.Header.VisiblePosition = 7
        UltraGridColumn107.Header.VisiblePosition = 8
        UltraGridColumn108.Header.VisiblePosition = 9
        UltraGridColumn109.Header.VisiblePosition = 10
        UltraGridBand20.Columns.AddRange(New Object() {UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109})
        UltraGridColumn110.Header.VisiblePosition = 0
        UltraGridColumn111.Header.VisiblePosition = 1
        UltraGridColumn112.Header.VisiblePosition = 2
        UltraGridColumn113.Header.VisiblePosition = 3
        UltraGridColumn114.Header.VisiblePosition = 4
        UltraGridColumn115.Header.VisiblePosition = 5
        UltraGridColumn116.Header.VisiblePosition = 6
        UltraGridColumn117.Header.VisiblePosition = 7
        UltraGridColumn118.Header.VisiblePosition = 8
        UltraGridColumn119.Header.VisiblePosition = 9
        UltraGridColumn120.Header.VisiblePosition = 10
        UltraGridColumn121.Header.VisiblePosition = 11
        UltraGridColumn122.Header.VisiblePosition = 12
        UltraGridBand21.Columns.AddRange(New Object() {UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122})
        UltraGridColumn123.Header.VisiblePosition = 0
        UltraGridColumn124.Header.VisiblePosition = 1
        UltraGridColumn125.Header.VisiblePosition = 2
        UltraGridColumn126.Header.VisiblePosition = 3
        UltraGridColumn127.Header.VisiblePosition = 4
        UltraGridColumn128.Header.VisiblePosition = 5
        UltraGridColumn129.Header.VisiblePosition = 6
        UltraGridColumn130.Header.VisiblePosition = 7
        UltraGridColumn131.Header.VisiblePosition = 8
        UltraGridColumn132.Header.VisiblePosition = 9
        UltraGridColumn133.Header.VisiblePosition = 10
        UltraGridColumn134.Header.VisiblePosition = 11
        UltraGridColumn135.Header.VisiblePosition = 12
        UltraGridColumn136.Header.VisiblePosition = 13
        UltraGridBand22.Columns.AddRange(New Object() {UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136})
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand20)
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand21)
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand22)
        Me.Grid3.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance111.BackColor = System.Drawing.Color.Lavender
        Appearance111.BackColor2 = System.Drawing.Color.SlateGray
        Appearance111.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance111.FontData.BoldAsString = "True"
        Appearance111.FontData.Name = "Arial"
        Appearance111.FontData.SizeInPoints = 9.0!
        Appearance111.ForeColor = System.Drawing.Color.Black
        Appearance111.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = Appearance111
        Me.Grid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance112.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid3.DisplayLayout.Override.RowAlternateAppearance = Appearance112
        Appearance113.BackColor = System.Drawing.Color.Lavender
        Appearance113.ForeColor = System.Drawing.Color.Black
        Me.Grid3.DisplayLayout.Override.RowAppearance = Appearance113
        Appearance114.BackColor = System.Drawing.Color.Lavender
        Me.Grid3.DisplayLayout.Override.RowSelectorAppearance = Appearance114
        Me.Grid3.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance115.BackColor = System.Drawing.Color.SlateGray
        Appearance115.FontData.BoldAsString = "True"
        Appearance115.FontData.Name = "Arial"
        Appearance115.FontData.SizeInPoints = 9.0!
        Appearance115.ForeColor = System.Drawing.Color.White
        Me.Grid3.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance115
        Me.Grid3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid3.Location = New System.Drawing.Point(6, 81)
        Me.Grid3.Name = "GridTres"
        Me.Grid3.Size = New System.Drawing.Size(949, 543)
        Me.Grid3.TabIndex = 84
        '
        'ProductBindingSource
        '
        Me.ProductBindingSource.DataMember = "DtMarcaTres"
        Me.ProductBindingSource.DataSource = Me.SpecialStatisticsDataSet
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Temporada)
        Me.Panel3.Controls.Add(Me.Caption6)
        Me.Panel3.Controls.Add(Me.ButtonClick9)
        Me.Panel3.Controls.Add(Me.ButtonClick10)
        Me.Panel3.Controls.Add(Me.ButtonClick11)
        Me.Panel3.Controls.Add(Me.NumericEditor5)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.BrandActionButton)
        Me.Panel3.Controls.Add(Me.BrandCaptionLabel)
        Me.Panel3.Controls.Add(Me.BrandNumericEditor)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.SubFamilyActionButton)
        Me.Panel3.Controls.Add(Me.SubFamilyCaptionLabel)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Location = New System.Drawing.Point(6, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(949, 72)
        Me.Panel3.TabIndex = 83
        '
        'Temporada
        '
        Me.Temporada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Temporada.Location = New System.Drawing.Point(627, 12)
        Me.Temporada.MaxLength = 10
        Me.Temporada.Name = "Temporada"
        Me.Temporada.Size = New System.Drawing.Size(102, 21)
        Me.Temporada.TabIndex = 80
        '
        'Caption6
        '
        Me.Caption6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Caption6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Caption6.Location = New System.Drawing.Point(550, 36)
        Me.Caption6.Name = "LblTemporada"
        Me.Caption6.Size = New System.Drawing.Size(229, 22)
        Me.Caption6.TabIndex = 79
        Me.Caption6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonClick9
        '
        Me.ButtonClick9.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick9.CausesValidation = False
        Me.ButtonClick9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonClick9.Location = New System.Drawing.Point(735, 11)
        Me.ButtonClick9.Name = "BuscarTemporada"
        Me.ButtonClick9.Size = New System.Drawing.Size(43, 22)
        Me.ButtonClick9.TabIndex = 78
        Me.ButtonClick9.TabStop = False
        Me.ButtonClick9.Text = ". . ."
        Me.ButtonClick9.UseVisualStyleBackColor = True
        '
        'ButtonClick10
        '
        Me.ButtonClick10.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick10.CausesValidation = False
        Me.ButtonClick10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick10.Location = New System.Drawing.Point(813, 37)
        Me.ButtonClick10.Name = "Salir3"
        Me.ButtonClick10.Size = New System.Drawing.Size(107, 28)
        Me.ButtonClick10.TabIndex = 76
        Me.ButtonClick10.TabStop = False
        Me.ButtonClick10.Text = "Salir"
        Me.ButtonClick10.UseVisualStyleBackColor = True
        '
        'ButtonClick11
        '
        Me.ButtonClick11.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick11.CausesValidation = False
        Me.ButtonClick11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick11.Location = New System.Drawing.Point(813, 5)
        Me.ButtonClick11.Name = "Buscar3"
        Me.ButtonClick11.Size = New System.Drawing.Size(107, 28)
        Me.ButtonClick11.TabIndex = 75
        Me.ButtonClick11.TabStop = False
        Me.ButtonClick11.Text = "Buscar"
        Me.ButtonClick11.UseVisualStyleBackColor = True
        '
        'NumericEditor5
        '
        Me.NumericEditor5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericEditor5.Location = New System.Drawing.Point(123, 36)
        Me.NumericEditor5.Name = "MarcaFin3"
        Me.NumericEditor5.Size = New System.Drawing.Size(67, 22)
        Me.NumericEditor5.TabIndex = 71
        Me.NumericEditor5.Value = Nothing
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(20, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 15)
        Me.Label30.TabIndex = 72
        Me.Label30.Text = "Marca Final"
        '
        'BrandActionButton
        '
        Me.BrandActionButton.BackColor = System.Drawing.Color.Transparent
        Me.BrandActionButton.CausesValidation = False
        Me.BrandActionButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BrandActionButton.Location = New System.Drawing.Point(196, 36)
        Me.BrandActionButton.Name = "BuscarMarcaFin3"
        Me.BrandActionButton.Size = New System.Drawing.Size(43, 22)
        Me.BrandActionButton.TabIndex = 73
        Me.BrandActionButton.TabStop = False
        Me.BrandActionButton.Text = ". . ."
        Me.BrandActionButton.UseVisualStyleBackColor = True
        '
        'BrandCaptionLabel
        '
        Me.BrandCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BrandCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BrandCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BrandCaptionLabel.Location = New System.Drawing.Point(245, 36)
        Me.BrandCaptionLabel.Name = "LblMarcaFin3"
        Me.BrandCaptionLabel.Size = New System.Drawing.Size(278, 22)
        Me.BrandCaptionLabel.TabIndex = 74
        Me.BrandCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BrandNumericEditor
        '
        Me.BrandNumericEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BrandNumericEditor.Location = New System.Drawing.Point(123, 9)
        Me.BrandNumericEditor.Name = "MarcaIni3"
        Me.BrandNumericEditor.Size = New System.Drawing.Size(67, 22)
        Me.BrandNumericEditor.TabIndex = 0
        Me.BrandNumericEditor.Value = Nothing
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(20, 13)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(79, 15)
        Me.Label32.TabIndex = 23
        Me.Label32.Text = "Marca Inicial"
        '
        'SubFamilyActionButton
        '
        Me.SubFamilyActionButton.BackColor = System.Drawing.Color.Transparent
        Me.SubFamilyActionButton.CausesValidation = False
        Me.SubFamilyActionButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubFamilyActionButton.Location = New System.Drawing.Point(196, 9)
        Me.SubFamilyActionButton.Name = "BuscarMarcaIni3"
        Me.SubFamilyActionButton.Size = New System.Drawing.Size(43, 22)
        Me.SubFamilyActionButton.TabIndex = 53
        Me.SubFamilyActionButton.TabStop = False
        Me.SubFamilyActionButton.Text = ". . ."
        Me.SubFamilyActionButton.UseVisualStyleBackColor = True
        '
        'SubFamilyCaptionLabel
        '
        Me.SubFamilyCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubFamilyCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubFamilyCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubFamilyCaptionLabel.Location = New System.Drawing.Point(245, 9)
        Me.SubFamilyCaptionLabel.Name = "LblMarcaIni3"
        Me.SubFamilyCaptionLabel.Size = New System.Drawing.Size(278, 22)
        Me.SubFamilyCaptionLabel.TabIndex = 54
        Me.SubFamilyCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(547, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 15)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Temporada"
        '
        'TabEditor1
        '
        Appearance116.BackColor = System.Drawing.Color.White
        Me.TabEditor1.ActiveTabAppearance = Appearance116
        Me.TabEditor1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance117.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance117.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance117.FontData.BoldAsString = "False"
        Appearance117.FontData.Name = "Arial"
        Appearance117.FontData.SizeInPoints = 8.0!
        Appearance117.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance117.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance117.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabEditor1.Appearance = Appearance117
        Appearance118.BackColor = System.Drawing.Color.White
        Appearance118.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance118.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance118.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance118.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance118.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabEditor1.ClientAreaAppearance = Appearance118
        Me.TabEditor1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabEditor1.Controls.Add(Me.UltraTabPageControl1)
        Me.TabEditor1.Controls.Add(Me.UltraTabPageControl2)
        Me.TabEditor1.Controls.Add(Me.UltraTabPageControl3)
        Me.TabEditor1.Location = New System.Drawing.Point(7, 7)
        Me.TabEditor1.Name = "pestanya2"
        Me.TabEditor1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabEditor1.Size = New System.Drawing.Size(976, 703)
        Me.TabEditor1.TabIndex = 72
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "1º Estadística"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "2º Estadística"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "3º Estadística"
        Me.TabEditor1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.TabEditor1.TabStop = False
        Me.TabEditor1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(972, 677)
        '
        'ExtraCaptionLabel
        '
        Me.ExtraCaptionLabel.AutoSize = True
        Me.ExtraCaptionLabel.BackColor = System.Drawing.Color.White
        Me.ExtraCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraCaptionLabel.Location = New System.Drawing.Point(373, 617)
        Me.ExtraCaptionLabel.Name = "LblTem1"
        Me.ExtraCaptionLabel.Size = New System.Drawing.Size(0, 14)
        Me.ExtraCaptionLabel.TabIndex = 89
        Me.ExtraCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExtraCaptionFormat
        '
        Me.ExtraCaptionFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExtraCaptionFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraCaptionFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraCaptionFormat.Location = New System.Drawing.Point(372, 632)
        Me.ExtraCaptionFormat.Name = "Temporada1"
        Me.ExtraCaptionFormat.Size = New System.Drawing.Size(100, 18)
        Me.ExtraCaptionFormat.TabIndex = 88
        Me.ExtraCaptionFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExtraCaptionFormat.Value = Nothing
        Me.ExtraCaptionFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.ExtraCaptionFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeasonTotalLabel
        '
        Me.SeasonTotalLabel.AutoSize = True
        Me.SeasonTotalLabel.BackColor = System.Drawing.Color.White
        Me.SeasonTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeasonTotalLabel.Location = New System.Drawing.Point(476, 617)
        Me.SeasonTotalLabel.Name = "LblTem2"
        Me.SeasonTotalLabel.Size = New System.Drawing.Size(0, 14)
        Me.SeasonTotalLabel.TabIndex = 91
        Me.SeasonTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeasonTotalFormat
        '
        Me.SeasonTotalFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeasonTotalFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeasonTotalFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeasonTotalFormat.Location = New System.Drawing.Point(475, 632)
        Me.SeasonTotalFormat.Name = "Temporada2"
        Me.SeasonTotalFormat.Size = New System.Drawing.Size(100, 18)
        Me.SeasonTotalFormat.TabIndex = 90
        Me.SeasonTotalFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeasonTotalFormat.Value = Nothing
        Me.SeasonTotalFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.SeasonTotalFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'SubFamilyTotalLabel
        '
        Me.SubFamilyTotalLabel.AutoSize = True
        Me.SubFamilyTotalLabel.BackColor = System.Drawing.Color.White
        Me.SubFamilyTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubFamilyTotalLabel.Location = New System.Drawing.Point(683, 617)
        Me.SubFamilyTotalLabel.Name = "LblTem4"
        Me.SubFamilyTotalLabel.Size = New System.Drawing.Size(0, 14)
        Me.SubFamilyTotalLabel.TabIndex = 95
        Me.SubFamilyTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubFamilyTotalFormat
        '
        Me.SubFamilyTotalFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubFamilyTotalFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubFamilyTotalFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubFamilyTotalFormat.Location = New System.Drawing.Point(682, 632)
        Me.SubFamilyTotalFormat.Name = "Temporada4"
        Me.SubFamilyTotalFormat.Size = New System.Drawing.Size(100, 18)
        Me.SubFamilyTotalFormat.TabIndex = 94
        Me.SubFamilyTotalFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SubFamilyTotalFormat.Value = Nothing
        Me.SubFamilyTotalFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.SubFamilyTotalFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'ArticleTotalLabel
        '
        Me.ArticleTotalLabel.AutoSize = True
        Me.ArticleTotalLabel.BackColor = System.Drawing.Color.White
        Me.ArticleTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTotalLabel.Location = New System.Drawing.Point(580, 617)
        Me.ArticleTotalLabel.Name = "LblTem3"
        Me.ArticleTotalLabel.Size = New System.Drawing.Size(0, 14)
        Me.ArticleTotalLabel.TabIndex = 93
        Me.ArticleTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ArticleTotalFormat
        '
        Me.ArticleTotalFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleTotalFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleTotalFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTotalFormat.Location = New System.Drawing.Point(579, 632)
        Me.ArticleTotalFormat.Name = "Temporada3"
        Me.ArticleTotalFormat.Size = New System.Drawing.Size(100, 18)
        Me.ArticleTotalFormat.TabIndex = 92
        Me.ArticleTotalFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ArticleTotalFormat.Value = Nothing
        Me.ArticleTotalFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.ArticleTotalFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'BrandTotalLabel
        '
        Me.BrandTotalLabel.AutoSize = True
        Me.BrandTotalLabel.BackColor = System.Drawing.Color.White
        Me.BrandTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrandTotalLabel.Location = New System.Drawing.Point(787, 618)
        Me.BrandTotalLabel.Name = "LblTem5"
        Me.BrandTotalLabel.Size = New System.Drawing.Size(0, 14)
        Me.BrandTotalLabel.TabIndex = 97
        Me.BrandTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BrandTotalFormat
        '
        Me.BrandTotalFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BrandTotalFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BrandTotalFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrandTotalFormat.Location = New System.Drawing.Point(786, 633)
        Me.BrandTotalFormat.Name = "Temporada5"
        Me.BrandTotalFormat.Size = New System.Drawing.Size(100, 18)
        Me.BrandTotalFormat.TabIndex = 96
        Me.BrandTotalFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BrandTotalFormat.Value = Nothing
        Me.BrandTotalFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.BrandTotalFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'SpecialStatisticsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 710)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormEstadisticaEspecial"
        Me.Text = "ESTADÍSTICAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialStatisticsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Temporada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandNumericEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEditor1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
