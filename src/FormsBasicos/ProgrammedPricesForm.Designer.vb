<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgrammedPricesForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IBindingList_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Codigo_Col_N00 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Perfil_Col_N01 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim Tipo_Col_N03 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim Linea_Col_N06 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Articulo_Col_C04 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Descripcion_Col_77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Pvp1_Col_N08 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1")
        Dim Pvp2_Col_N10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2")
        Dim Pvp3_Col_N12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3")
        Dim Pvp4_Col_N14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4")
        Dim Pvp5_Col_N16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5")
        Dim Pvp1_Proporcion2_Col_N38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion2")
        Dim Pvp1_Proporcion3_Col_N39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion3")
        Dim Pvp1_Proporcion4_Col_N40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion4")
        Dim Pvp1_Proporcion5_Col_N41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion5")
        Dim Pvp1_Proporcion6_Col_N68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion6")
        Dim Pvp1_Proporcion7_Col_N69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion7")
        Dim Pvp1_Proporcion8_Col_N70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion8")
        Dim Pvp1_Proporcion9_Col_N71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion9")
        Dim Pvp2_Proporcion2_Col_N42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion2")
        Dim Pvp2_Proporcion3_Col_N43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion3")
        Dim Pvp2_Proporcion4_Col_N44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion4")
        Dim Pvp2_Proporcion5_Col_N45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion5")
        Dim Pvp2_Proporcion6_Col_N72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion6")
        Dim Pvp2_Proporcion7_Col_N73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion7")
        Dim Pvp2_Proporcion8_Col_N74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion8")
        Dim Pvp2_Proporcion9_Col_N75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion9")
        Dim Pvp3_Proporcion2_Col_N46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion2")
        Dim Pvp3_Proporcion3_Col_N47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion3")
        Dim Pvp3_Proporcion4_Col_N48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion4")
        Dim Pvp3_Proporcion5_Col_N49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion5")
        Dim Pvp3_Proporcion6_Col_N76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion6")
        Dim Pvp3_Proporcion7_Col_N77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion7")
        Dim Pvp3_Proporcion8_Col_N78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion8")
        Dim Pvp3_Proporcion9_Col_N79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion9")
        Dim Pvp4_Proporcion2_Col_N50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion2")
        Dim Pvp4_Proporcion3_Col_N51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion3")
        Dim Pvp4_Proporcion4_Col_N52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion4")
        Dim Pvp4_Proporcion5_Col_N53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion5")
        Dim Pvp4_Proporcion6_Col_N80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion6")
        Dim Pvp4_Proporcion7_Col_N81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion7")
        Dim Pvp4_Proporcion8_Col_N82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion8")
        Dim Pvp4_Proporcion9_Col_N83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion9")
        Dim Pvp5_Proporcion2_Col_N54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion2")
        Dim Pvp5_Proporcion3_Col_N55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion3")
        Dim Pvp5_Proporcion4_Col_N56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion4")
        Dim Pvp5_Proporcion5_Col_N57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion5")
        Dim Pvp5_Proporcion6_Col_N84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion6")
        Dim Pvp5_Proporcion7_Col_N85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion7")
        Dim Pvp5_Proporcion8_Col_N86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion8")
        Dim Pvp5_Proporcion9_Col_N87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion9")
        Dim Precio_Base_Combinado1_Col_N58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado1")
        Dim Precio_Base_Combinado2_Col_N59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado2")
        Dim Precio_Base_Combinado3_Col_N60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado3")
        Dim Precio_Base_Combinado4_Col_N61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado4")
        Dim Precio_Base_Combinado5_Col_N62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado5")
        Dim Precio_Aux_Combinado1_Col_N88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado1")
        Dim Precio_Aux_Combinado2_Col_N89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado2")
        Dim Precio_Aux_Combinado3_Col_N90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado3")
        Dim Precio_Aux_Combinado4_Col_N91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado4")
        Dim Precio_Aux_Combinado5_Col_N92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado5")
        Dim Precio_Rebajas1_Col_N63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas1")
        Dim Precio_Rebajas2_Col_N64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas2")
        Dim Precio_Rebajas3_Col_N65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas3")
        Dim Dto_Rebajas1_Col_N66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas1")
        Dim Dto_Rebajas2_Col_N67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas2")
        Dim Dto_Rebajas3_Col_N15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas3")
        Dim Dto1_Col_N17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim Dto2_Col_N18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim Dto3_Col_N19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim Dto4_Col_N20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim Dto5_Col_N21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim IBindingList_Band_1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Codigo_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Perfil_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim Tipo_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim Linea_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Articulo_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Descripcion_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Pvp1_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1")
        Dim Pvp2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2")
        Dim Pvp3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3")
        Dim Pvp4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4")
        Dim Pvp5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5")
        Dim Pvp1_Proporcion2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion2")
        Dim Pvp1_Proporcion3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion3")
        Dim Pvp1_Proporcion4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion4")
        Dim Pvp1_Proporcion5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion5")
        Dim Pvp1_Proporcion6_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion6")
        Dim Pvp1_Proporcion7_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion7")
        Dim Pvp1_Proporcion8_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion8")
        Dim Pvp1_Proporcion9_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp1_Proporcion9")
        Dim Pvp2_Proporcion2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion2")
        Dim Pvp2_Proporcion3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion3")
        Dim Pvp2_Proporcion4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion4")
        Dim Pvp2_Proporcion5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion5")
        Dim Pvp2_Proporcion6_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion6")
        Dim Pvp2_Proporcion7_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion7")
        Dim Pvp2_Proporcion8_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion8")
        Dim Pvp2_Proporcion9_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp2_Proporcion9")
        Dim Pvp3_Proporcion2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion2")
        Dim Pvp3_Proporcion3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion3")
        Dim Pvp3_Proporcion4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion4")
        Dim Pvp3_Proporcion5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion5")
        Dim Pvp3_Proporcion6_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion6")
        Dim Pvp3_Proporcion7_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion7")
        Dim Pvp3_Proporcion8_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion8")
        Dim Pvp3_Proporcion9_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp3_Proporcion9")
        Dim Pvp4_Proporcion2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion2")
        Dim Pvp4_Proporcion3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion3")
        Dim Pvp4_Proporcion4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion4")
        Dim Pvp4_Proporcion5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion5")
        Dim Pvp4_Proporcion6_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion6")
        Dim Pvp4_Proporcion7_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion7")
        Dim Pvp4_Proporcion8_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion8")
        Dim Pvp4_Proporcion9_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp4_Proporcion9")
        Dim Pvp5_Proporcion2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion2")
        Dim Pvp5_Proporcion3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion3")
        Dim Pvp5_Proporcion4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion4")
        Dim Pvp5_Proporcion5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion5")
        Dim Pvp5_Proporcion6_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion6")
        Dim Pvp5_Proporcion7_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion7")
        Dim Pvp5_Proporcion8_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion8")
        Dim Pvp5_Proporcion9_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pvp5_Proporcion9")
        Dim Precio_Base_Combinado1_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado1")
        Dim Precio_Base_Combinado2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado2")
        Dim Precio_Base_Combinado3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado3")
        Dim Precio_Base_Combinado4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado4")
        Dim Precio_Base_Combinado5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado5")
        Dim Precio_Aux_Combinado1_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado1")
        Dim Precio_Aux_Combinado2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado2")
        Dim Precio_Aux_Combinado3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado3")
        Dim Precio_Aux_Combinado4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado4")
        Dim Precio_Aux_Combinado5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado5")
        Dim Precio_Rebajas1_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas1")
        Dim Precio_Rebajas2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas2")
        Dim Precio_Rebajas3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas3")
        Dim Dto_Rebajas1_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas1")
        Dim Dto_Rebajas2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas2")
        Dim Dto_Rebajas3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas3")
        Dim Dto1_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim Dto2_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim Dto3_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim Dto4_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim Dto5_Col_P As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgrammedPricesForm))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgrammedPricesDataSet = New CapaDatos.DsPreciosProgramados
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CopiarDeArticulosAPerfiles = New System.Windows.Forms.Button
        Me.Fecha = New CapaUtil.TellaNoEditorFecha
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PriceDateLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ProfileArticlesGrid = New CapaUtil.TellaNoGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ProfileDescriptionLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.ProfileCodeLabel = New System.Windows.Forms.Label
        Me.PerfilBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip
        Me.ShowColumnsButton = New System.Windows.Forms.ToolStripButton
        Me.SearchArticlesButton = New System.Windows.Forms.ToolStripButton
        Me.SearchProfileArticlesButton = New System.Windows.Forms.ToolStripButton
        Me.ClearAndExitButton = New System.Windows.Forms.ToolStripButton
        Me.CopyProfileToProfilesButton = New System.Windows.Forms.Button
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrammedPricesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.ProfileArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ArticlesGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(967, 580)
        '
        'ArticlesGrid
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = False
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.LinesBindingSource
        Codigo_Col_N00.Header.VisiblePosition = 0
        Perfil_Col_N01.Header.VisiblePosition = 1
        Tipo_Col_N03.Header.VisiblePosition = 2
        Linea_Col_N06.Header.VisiblePosition = 3
        Articulo_Col_C04.Header.VisiblePosition = 4
        Descripcion_Col_77.Header.VisiblePosition = 5
        Pvp1_Col_N08.Header.VisiblePosition = 6
        Pvp2_Col_N10.Header.VisiblePosition = 7
        Pvp3_Col_N12.Header.VisiblePosition = 8
        Pvp4_Col_N14.Header.VisiblePosition = 9
        Pvp5_Col_N16.Header.VisiblePosition = 10
        Pvp1_Proporcion2_Col_N38.Header.VisiblePosition = 16
        Pvp1_Proporcion3_Col_N39.Header.VisiblePosition = 17
        Pvp1_Proporcion4_Col_N40.Header.VisiblePosition = 18
        Pvp1_Proporcion5_Col_N41.Header.VisiblePosition = 19
        Pvp1_Proporcion6_Col_N68.Header.VisiblePosition = 20
        Pvp1_Proporcion7_Col_N69.Header.VisiblePosition = 21
        Pvp1_Proporcion8_Col_N70.Header.VisiblePosition = 22
        Pvp1_Proporcion9_Col_N71.Header.VisiblePosition = 23
        Pvp2_Proporcion2_Col_N42.Header.VisiblePosition = 24
        Pvp2_Proporcion3_Col_N43.Header.VisiblePosition = 25
        Pvp2_Proporcion4_Col_N44.Header.VisiblePosition = 26
        Pvp2_Proporcion5_Col_N45.Header.VisiblePosition = 27
        Pvp2_Proporcion6_Col_N72.Header.VisiblePosition = 28
        Pvp2_Proporcion7_Col_N73.Header.VisiblePosition = 29
        Pvp2_Proporcion8_Col_N74.Header.VisiblePosition = 30
        Pvp2_Proporcion9_Col_N75.Header.VisiblePosition = 31
        Pvp3_Proporcion2_Col_N46.Header.VisiblePosition = 32
        Pvp3_Proporcion3_Col_N47.Header.VisiblePosition = 33
        Pvp3_Proporcion4_Col_N48.Header.VisiblePosition = 34
        Pvp3_Proporcion5_Col_N49.Header.VisiblePosition = 35
        Pvp3_Proporcion6_Col_N76.Header.VisiblePosition = 36
        Pvp3_Proporcion7_Col_N77.Header.VisiblePosition = 37
        Pvp3_Proporcion8_Col_N78.Header.VisiblePosition = 38
        Pvp3_Proporcion9_Col_N79.Header.VisiblePosition = 39
        Pvp4_Proporcion2_Col_N50.Header.VisiblePosition = 40
        Pvp4_Proporcion3_Col_N51.Header.VisiblePosition = 41
        Pvp4_Proporcion4_Col_N52.Header.VisiblePosition = 42
        Pvp4_Proporcion5_Col_N53.Header.VisiblePosition = 43
        Pvp4_Proporcion6_Col_N80.Header.VisiblePosition = 44
        Pvp4_Proporcion7_Col_N81.Header.VisiblePosition = 45
        Pvp4_Proporcion8_Col_N82.Header.VisiblePosition = 46
        Pvp4_Proporcion9_Col_N83.Header.VisiblePosition = 47
        Pvp5_Proporcion2_Col_N54.Header.VisiblePosition = 48
        Pvp5_Proporcion3_Col_N55.Header.VisiblePosition = 49
        Pvp5_Proporcion4_Col_N56.Header.VisiblePosition = 50
        Pvp5_Proporcion5_Col_N57.Header.VisiblePosition = 51
        Pvp5_Proporcion6_Col_N84.Header.VisiblePosition = 52
        Pvp5_Proporcion7_Col_N85.Header.VisiblePosition = 53
        Pvp5_Proporcion8_Col_N86.Header.VisiblePosition = 54
        Pvp5_Proporcion9_Col_N87.Header.VisiblePosition = 55
        Precio_Base_Combinado1_Col_N58.Header.VisiblePosition = 56
        Precio_Base_Combinado2_Col_N59.Header.VisiblePosition = 57
        Precio_Base_Combinado3_Col_N60.Header.VisiblePosition = 58
        Precio_Base_Combinado4_Col_N61.Header.VisiblePosition = 59
        Precio_Base_Combinado5_Col_N62.Header.VisiblePosition = 60
        Precio_Aux_Combinado1_Col_N88.Header.VisiblePosition = 61
        Precio_Aux_Combinado2_Col_N89.Header.VisiblePosition = 62
        Precio_Aux_Combinado3_Col_N90.Header.VisiblePosition = 63
        Precio_Aux_Combinado4_Col_N91.Header.VisiblePosition = 64
        Precio_Aux_Combinado5_Col_N92.Header.VisiblePosition = 65
        Precio_Rebajas1_Col_N63.Header.VisiblePosition = 66
        Precio_Rebajas2_Col_N64.Header.VisiblePosition = 67
        Precio_Rebajas3_Col_N65.Header.VisiblePosition = 68
        Dto_Rebajas1_Col_N66.Header.VisiblePosition = 69
        Dto_Rebajas2_Col_N67.Header.VisiblePosition = 70
        Dto_Rebajas3_Col_N15.Header.VisiblePosition = 71
        Dto1_Col_N17.Header.VisiblePosition = 11
        Dto2_Col_N18.Header.VisiblePosition = 12
        Dto3_Col_N19.Header.VisiblePosition = 13
        Dto4_Col_N20.Header.VisiblePosition = 14
        Dto5_Col_N21.Header.VisiblePosition = 15
        IBindingList_Band_0.Columns.AddRange(New Object() {Codigo_Col_N00, Perfil_Col_N01, Tipo_Col_N03, Linea_Col_N06, Articulo_Col_C04, Descripcion_Col_77, Pvp1_Col_N08, Pvp2_Col_N10, Pvp3_Col_N12, Pvp4_Col_N14, Pvp5_Col_N16, Pvp1_Proporcion2_Col_N38, Pvp1_Proporcion3_Col_N39, Pvp1_Proporcion4_Col_N40, Pvp1_Proporcion5_Col_N41, Pvp1_Proporcion6_Col_N68, Pvp1_Proporcion7_Col_N69, Pvp1_Proporcion8_Col_N70, Pvp1_Proporcion9_Col_N71, Pvp2_Proporcion2_Col_N42, Pvp2_Proporcion3_Col_N43, Pvp2_Proporcion4_Col_N44, Pvp2_Proporcion5_Col_N45, Pvp2_Proporcion6_Col_N72, Pvp2_Proporcion7_Col_N73, Pvp2_Proporcion8_Col_N74, Pvp2_Proporcion9_Col_N75, Pvp3_Proporcion2_Col_N46, Pvp3_Proporcion3_Col_N47, Pvp3_Proporcion4_Col_N48, Pvp3_Proporcion5_Col_N49, Pvp3_Proporcion6_Col_N76, Pvp3_Proporcion7_Col_N77, Pvp3_Proporcion8_Col_N78, Pvp3_Proporcion9_Col_N79, Pvp4_Proporcion2_Col_N50, Pvp4_Proporcion3_Col_N51, Pvp4_Proporcion4_Col_N52, Pvp4_Proporcion5_Col_N53, Pvp4_Proporcion6_Col_N80, Pvp4_Proporcion7_Col_N81, Pvp4_Proporcion8_Col_N82, Pvp4_Proporcion9_Col_N83, Pvp5_Proporcion2_Col_N54, Pvp5_Proporcion3_Col_N55, Pvp5_Proporcion4_Col_N56, Pvp5_Proporcion5_Col_N57, Pvp5_Proporcion6_Col_N84, Pvp5_Proporcion7_Col_N85, Pvp5_Proporcion8_Col_N86, Pvp5_Proporcion9_Col_N87, Precio_Base_Combinado1_Col_N58, Precio_Base_Combinado2_Col_N59, Precio_Base_Combinado3_Col_N60, Precio_Base_Combinado4_Col_N61, Precio_Base_Combinado5_Col_N62, Precio_Aux_Combinado1_Col_N88, Precio_Aux_Combinado2_Col_N89, Precio_Aux_Combinado3_Col_N90, Precio_Aux_Combinado4_Col_N91, Precio_Aux_Combinado5_Col_N92, Precio_Rebajas1_Col_N63, Precio_Rebajas2_Col_N64, Precio_Rebajas3_Col_N65, Dto_Rebajas1_Col_N66, Dto_Rebajas2_Col_N67, Dto_Rebajas3_Col_N15, Dto1_Col_N17, Dto2_Col_N18, Dto3_Col_N19, Dto4_Col_N20, Dto5_Col_N21})
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(IBindingList_Band_0)
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.ArticlesGrid.DisplayLayout.Override.FixedHeaderAppearance = Appearance19
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.ArticlesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance20
        Appearance17.FontData.BoldAsString = "False"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance17
        Me.ArticlesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(8, 92)
        Me.ArticlesGrid.Name = "GridPlus"
        Me.ArticlesGrid.Size = New System.Drawing.Size(950, 474)
        Me.ArticlesGrid.TabIndex = 1
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_PreciosProgramados_Lineas_PreciosProgramados_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "PreciosProgramados_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ProgrammedPricesDataSet
        '
        'ProgrammedPricesDataSet
        '
        Me.ProgrammedPricesDataSet.DataSetName = "DsPreciosProgramados"
        Me.ProgrammedPricesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CopiarDeArticulosAPerfiles)
        Me.GroupBox2.Controls.Add(Me.Fecha)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.PriceDateLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(950, 68)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'CopiarDeArticulosAPerfiles
        '
        Me.CopiarDeArticulosAPerfiles.Location = New System.Drawing.Point(321, 21)
        Me.CopiarDeArticulosAPerfiles.Name = "CopiarDeArticulosAPerfiles"
        Me.CopiarDeArticulosAPerfiles.Size = New System.Drawing.Size(218, 25)
        Me.CopiarDeArticulosAPerfiles.TabIndex = 96
        Me.CopiarDeArticulosAPerfiles.Text = "Copiar Configuración a los Perfiles"
        Me.CopiarDeArticulosAPerfiles.UseVisualStyleBackColor = True
        '
        'Fecha
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha.Appearance = Appearance18
        Me.Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha", True))
        Me.Fecha.DataFilter = FiltroGridFecha2
        Me.Fecha.Location = New System.Drawing.Point(192, 23)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(92, 22)
        Me.Fecha.TabIndex = 4
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1500, 23)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 3
        Me.Codigo.Value = Nothing
        '
        'PriceDateLabel
        '
        Me.PriceDateLabel.AutoSize = True
        Me.PriceDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceDateLabel.Location = New System.Drawing.Point(26, 26)
        Me.PriceDateLabel.Name = "FechaLabel"
        Me.PriceDateLabel.Size = New System.Drawing.Size(149, 15)
        Me.PriceDateLabel.TabIndex = 0
        Me.PriceDateLabel.Text = "Fecha cambio de precios"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ProfileArticlesGrid)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(967, 580)
        '
        'ProfileArticlesGrid
        '
        Me.ProfileArticlesGrid.ArribaAbajo = False
        Me.ProfileArticlesGrid.AsignarLayoutEdicion = False
        Me.ProfileArticlesGrid.AsignarLayoutLectura = False
        Me.ProfileArticlesGrid.BloquearEdicion = False
        Me.ProfileArticlesGrid.DataSource = Me.LinesBindingSource
        Codigo_Col_P.Header.VisiblePosition = 0
        Perfil_Col_P.Header.VisiblePosition = 1
        Tipo_Col_P.Header.VisiblePosition = 2
        Linea_Col_P.Header.VisiblePosition = 3
        Articulo_Col_P.Header.VisiblePosition = 4
        Descripcion_Col_P.Header.VisiblePosition = 5
        Pvp1_Col_P.Header.VisiblePosition = 6
        Pvp2_Col_P.Header.VisiblePosition = 7
        Pvp3_Col_P.Header.VisiblePosition = 8
        Pvp4_Col_P.Header.VisiblePosition = 9
        Pvp5_Col_P.Header.VisiblePosition = 10
        Pvp1_Proporcion2_Col_P.Header.VisiblePosition = 11
        Pvp1_Proporcion3_Col_P.Header.VisiblePosition = 12
        Pvp1_Proporcion4_Col_P.Header.VisiblePosition = 13
        Pvp1_Proporcion5_Col_P.Header.VisiblePosition = 14
        Pvp1_Proporcion6_Col_P.Header.VisiblePosition = 15
        Pvp1_Proporcion7_Col_P.Header.VisiblePosition = 16
        Pvp1_Proporcion8_Col_P.Header.VisiblePosition = 17
        Pvp1_Proporcion9_Col_P.Header.VisiblePosition = 18
        Pvp2_Proporcion2_Col_P.Header.VisiblePosition = 19
        Pvp2_Proporcion3_Col_P.Header.VisiblePosition = 20
        Pvp2_Proporcion4_Col_P.Header.VisiblePosition = 21
        Pvp2_Proporcion5_Col_P.Header.VisiblePosition = 22
        Pvp2_Proporcion6_Col_P.Header.VisiblePosition = 23
        Pvp2_Proporcion7_Col_P.Header.VisiblePosition = 24
        Pvp2_Proporcion8_Col_P.Header.VisiblePosition = 25
        Pvp2_Proporcion9_Col_P.Header.VisiblePosition = 26
        Pvp3_Proporcion2_Col_P.Header.VisiblePosition = 27
        Pvp3_Proporcion3_Col_P.Header.VisiblePosition = 28
        Pvp3_Proporcion4_Col_P.Header.VisiblePosition = 29
        Pvp3_Proporcion5_Col_P.Header.VisiblePosition = 30
        Pvp3_Proporcion6_Col_P.Header.VisiblePosition = 31
        Pvp3_Proporcion7_Col_P.Header.VisiblePosition = 32
        Pvp3_Proporcion8_Col_P.Header.VisiblePosition = 33
        Pvp3_Proporcion9_Col_P.Header.VisiblePosition = 34
        Pvp4_Proporcion2_Col_P.Header.VisiblePosition = 35
        Pvp4_Proporcion3_Col_P.Header.VisiblePosition = 36
        Pvp4_Proporcion4_Col_P.Header.VisiblePosition = 37
        Pvp4_Proporcion5_Col_P.Header.VisiblePosition = 38
        Pvp4_Proporcion6_Col_P.Header.VisiblePosition = 39
        Pvp4_Proporcion7_Col_P.Header.VisiblePosition = 40
        Pvp4_Proporcion8_Col_P.Header.VisiblePosition = 41
        Pvp4_Proporcion9_Col_P.Header.VisiblePosition = 42
        Pvp5_Proporcion2_Col_P.Header.VisiblePosition = 43
        Pvp5_Proporcion3_Col_P.Header.VisiblePosition = 44
        Pvp5_Proporcion4_Col_P.Header.VisiblePosition = 45
        Pvp5_Proporcion5_Col_P.Header.VisiblePosition = 46
        Pvp5_Proporcion6_Col_P.Header.VisiblePosition = 47
        Pvp5_Proporcion7_Col_P.Header.VisiblePosition = 48
        Pvp5_Proporcion8_Col_P.Header.VisiblePosition = 49
        Pvp5_Proporcion9_Col_P.Header.VisiblePosition = 50
        Precio_Base_Combinado1_Col_P.Header.VisiblePosition = 51
        Precio_Base_Combinado2_Col_P.Header.VisiblePosition = 52
        Precio_Base_Combinado3_Col_P.Header.VisiblePosition = 53
        Precio_Base_Combinado4_Col_P.Header.VisiblePosition = 54
        Precio_Base_Combinado5_Col_P.Header.VisiblePosition = 55
        Precio_Aux_Combinado1_Col_P.Header.VisiblePosition = 56
        Precio_Aux_Combinado2_Col_P.Header.VisiblePosition = 57
        Precio_Aux_Combinado3_Col_P.Header.VisiblePosition = 58
        Precio_Aux_Combinado4_Col_P.Header.VisiblePosition = 59
        Precio_Aux_Combinado5_Col_P.Header.VisiblePosition = 60
        Precio_Rebajas1_Col_P.Header.VisiblePosition = 61
        Precio_Rebajas2_Col_P.Header.VisiblePosition = 62
        Precio_Rebajas3_Col_P.Header.VisiblePosition = 63
        Dto_Rebajas1_Col_P.Header.VisiblePosition = 64
        Dto_Rebajas2_Col_P.Header.VisiblePosition = 65
        Dto_Rebajas3_Col_P.Header.VisiblePosition = 66
        Dto1_Col_P.Header.VisiblePosition = 67
        Dto2_Col_P.Header.VisiblePosition = 68
        Dto3_Col_P.Header.VisiblePosition = 69
        Dto4_Col_P.Header.VisiblePosition = 70
        Dto5_Col_P.Header.VisiblePosition = 71
        IBindingList_Band_1.Columns.AddRange(New Object() {Codigo_Col_P, Perfil_Col_P, Tipo_Col_P, Linea_Col_P, Articulo_Col_P, Descripcion_Col_P, Pvp1_Col_P, Pvp2_Col_P, Pvp3_Col_P, Pvp4_Col_P, Pvp5_Col_P, Pvp1_Proporcion2_Col_P, Pvp1_Proporcion3_Col_P, Pvp1_Proporcion4_Col_P, Pvp1_Proporcion5_Col_P, Pvp1_Proporcion6_Col_P, Pvp1_Proporcion7_Col_P, Pvp1_Proporcion8_Col_P, Pvp1_Proporcion9_Col_P, Pvp2_Proporcion2_Col_P, Pvp2_Proporcion3_Col_P, Pvp2_Proporcion4_Col_P, Pvp2_Proporcion5_Col_P, Pvp2_Proporcion6_Col_P, Pvp2_Proporcion7_Col_P, Pvp2_Proporcion8_Col_P, Pvp2_Proporcion9_Col_P, Pvp3_Proporcion2_Col_P, Pvp3_Proporcion3_Col_P, Pvp3_Proporcion4_Col_P, Pvp3_Proporcion5_Col_P, Pvp3_Proporcion6_Col_P, Pvp3_Proporcion7_Col_P, Pvp3_Proporcion8_Col_P, Pvp3_Proporcion9_Col_P, Pvp4_Proporcion2_Col_P, Pvp4_Proporcion3_Col_P, Pvp4_Proporcion4_Col_P, Pvp4_Proporcion5_Col_P, Pvp4_Proporcion6_Col_P, Pvp4_Proporcion7_Col_P, Pvp4_Proporcion8_Col_P, Pvp4_Proporcion9_Col_P, Pvp5_Proporcion2_Col_P, Pvp5_Proporcion3_Col_P, Pvp5_Proporcion4_Col_P, Pvp5_Proporcion5_Col_P, Pvp5_Proporcion6_Col_P, Pvp5_Proporcion7_Col_P, Pvp5_Proporcion8_Col_P, Pvp5_Proporcion9_Col_P, Precio_Base_Combinado1_Col_P, Precio_Base_Combinado2_Col_P, Precio_Base_Combinado3_Col_P, Precio_Base_Combinado4_Col_P, Precio_Base_Combinado5_Col_P, Precio_Aux_Combinado1_Col_P, Precio_Aux_Combinado2_Col_P, Precio_Aux_Combinado3_Col_P, Precio_Aux_Combinado4_Col_P, Precio_Aux_Combinado5_Col_P, Precio_Rebajas1_Col_P, Precio_Rebajas2_Col_P, Precio_Rebajas3_Col_P, Dto_Rebajas1_Col_P, Dto_Rebajas2_Col_P, Dto_Rebajas3_Col_P, Dto1_Col_P, Dto2_Col_P, Dto3_Col_P, Dto4_Col_P, Dto5_Col_P})
        Me.ProfileArticlesGrid.DisplayLayout.BandsSerializer.Add(IBindingList_Band_1)
        Me.ProfileArticlesGrid.Location = New System.Drawing.Point(8, 92)
        Me.ProfileArticlesGrid.Name = "GridPerfil"
        Me.ProfileArticlesGrid.Size = New System.Drawing.Size(950, 476)
        Me.ProfileArticlesGrid.TabIndex = 89
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.CopyProfileToProfilesButton)
        Me.GroupBox1.Controls.Add(Me.ProfileDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.Perfil)
        Me.GroupBox1.Controls.Add(Me.ProfileCodeLabel)
        Me.GroupBox1.Controls.Add(Me.PerfilBuscar)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(950, 64)
        Me.GroupBox1.TabIndex = 89
        Me.GroupBox1.TabStop = False
        '
        'ProfileDescriptionLabel
        '
        Me.ProfileDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.ProfileDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.ProfileDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.ProfileDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProfileDescriptionLabel.Location = New System.Drawing.Point(243, 28)
        Me.ProfileDescriptionLabel.Name = "LblDescripcionPerfil"
        Me.ProfileDescriptionLabel.Size = New System.Drawing.Size(321, 21)
        Me.ProfileDescriptionLabel.TabIndex = 86
        Me.ProfileDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileDescriptionLabel.UseMnemonic = False
        '
        'Perfil
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.FontData.BoldAsString = "False"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 8.0!
        Me.Perfil.Appearance = Appearance14
        Me.Perfil.Location = New System.Drawing.Point(149, 28)
        Me.Perfil.Name = "Perfil"
        Me.Perfil.Size = New System.Drawing.Size(47, 21)
        Me.Perfil.TabIndex = 88
        Me.Perfil.Value = 0
        '
        'ProfileCodeLabel
        '
        Me.ProfileCodeLabel.AutoSize = True
        Me.ProfileCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeLabel.Location = New System.Drawing.Point(38, 30)
        Me.ProfileCodeLabel.Name = "LblSalon"
        Me.ProfileCodeLabel.Size = New System.Drawing.Size(90, 15)
        Me.ProfileCodeLabel.TabIndex = 85
        Me.ProfileCodeLabel.Text = "Código Perfil"
        '
        'PerfilBuscar
        '
        Me.PerfilBuscar.CausesValidation = False
        Me.PerfilBuscar.Cfg01_ControlEnlace = Nothing
        Me.PerfilBuscar.Cfg02_TablaSQL = Nothing
        Me.PerfilBuscar.Cfg03_ColumnasSQL = "*"
        Me.PerfilBuscar.Cfg04_WhereSQL = ""
        Me.PerfilBuscar.Cfg05_OrderBySQL = ""
        Me.PerfilBuscar.Cfg06_Enlazado_A_Clave = False
        Me.PerfilBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilBuscar.Location = New System.Drawing.Point(202, 29)
        Me.PerfilBuscar.Name = "PerfilBuscar"
        Me.PerfilBuscar.Size = New System.Drawing.Size(35, 20)
        Me.PerfilBuscar.TabIndex = 87
        Me.PerfilBuscar.TabStop = False
        Me.PerfilBuscar.Text = "..."
        Me.PerfilBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PerfilBuscar.UseVisualStyleBackColor = True
        '
        'MainTabs
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance15
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance16.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance16.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance16.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance16
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance13
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(7, 50)
        Me.MainTabs.Name = "UltraTabControl1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(971, 606)
        Me.MainTabs.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Artículos"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Artículos en Perfiles"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(967, 580)
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowColumnsButton, Me.SearchArticlesButton, Me.SearchProfileArticlesButton, Me.ClearAndExitButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.ActionToolStrip.TabIndex = 33
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'ShowColumnsButton
        '
        Me.ShowColumnsButton.Image = My.Resources.Resources.yql
        Me.ShowColumnsButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShowColumnsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ShowColumnsButton.Name = "BotonVisualizarColumnas"
        Me.ShowColumnsButton.Size = New System.Drawing.Size(130, 22)
        Me.ShowColumnsButton.Text = "Visualizar Columnas"
        '
        'SearchArticlesButton
        '
        Me.SearchArticlesButton.Image = My.Resources.Resources.yqk
        Me.SearchArticlesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchArticlesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchArticlesButton.Name = "BuscarArticulos"
        Me.SearchArticlesButton.Size = New System.Drawing.Size(71, 22)
        Me.SearchArticlesButton.Text = "Artículos"
        '
        'SearchProfileArticlesButton
        '
        Me.SearchProfileArticlesButton.Image = CType(resources.GetObject("BuscarArticulosPerfiles.Image"), System.Drawing.Image)
        Me.SearchProfileArticlesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchProfileArticlesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchProfileArticlesButton.Name = "BuscarArticulosPerfiles"
        Me.SearchProfileArticlesButton.Size = New System.Drawing.Size(112, 22)
        Me.SearchProfileArticlesButton.Text = "Artículos Perfiles"
        '
        'ClearAndExitButton
        '
        Me.ClearAndExitButton.Image = My.Resources.Resources.yvf
        Me.ClearAndExitButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClearAndExitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClearAndExitButton.Name = "Borrar"
        Me.ClearAndExitButton.Size = New System.Drawing.Size(167, 22)
        Me.ClearAndExitButton.Text = "Borrar Configuración y Salir"
        '
        'CopyProfileToProfilesButton
        '
        Me.CopyProfileToProfilesButton.Location = New System.Drawing.Point(630, 26)
        Me.CopyProfileToProfilesButton.Name = "CopiarDePerfilAPerfil"
        Me.CopyProfileToProfilesButton.Size = New System.Drawing.Size(218, 25)
        Me.CopyProfileToProfilesButton.TabIndex = 97
        Me.CopyProfileToProfilesButton.Text = "Copiar a Otros Perfiles"
        Me.CopyProfileToProfilesButton.UseVisualStyleBackColor = True
        '
        'FormPreciosProgramados
        '
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Name = "FormPreciosProgramados"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrammedPricesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.ProfileArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgrammedPricesDataSet As CapaDatos.DsPreciosProgramados
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PriceDateLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProfileDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProfileCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PerfilBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProfileArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ShowColumnsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchArticlesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchProfileArticlesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClearAndExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents CopiarDeArticulosAPerfiles As System.Windows.Forms.Button
    Friend WithEvents CopyProfileToProfilesButton As System.Windows.Forms.Button

End Class
