<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileDepartmentArticlesForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileDataSet As CapaDatos.DsPerfilesArticulos
    Friend WithEvents DepartmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentLinkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DepartmentGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ItemGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents NewLineButton As Windows.Forms.ToolStripButton
    Friend WithEvents InsertLineButton As Windows.Forms.ToolStripButton
    Friend WithEvents DeleteLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UtilitiesDropDown As Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CopyAllMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyDepartmentsMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItemsAllDepartmentsMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItemsSelectedDepartmentMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyProfileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClearModifiedButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLineUpButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLineDownButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SortItemsByDescriptionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As Windows.Forms.Panel
    Friend WithEvents ToggleDiscountsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyDepartmentToProfileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyProfileItemsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SpecialOptionButton As System.Windows.Forms.ToolStripButton

#Region "Inicializecomponent()"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Departamento")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Abreviada")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Grafico")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Grafico_Lin1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Grafico_Lin2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Grafico_Lin3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Agrupacion_General")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Fondo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Letra")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Con_Subdepartamentos")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tamanyo_Plus")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_DepartamentosAsociados_Perfiles_Departamentos_Perfiles")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_DepartamentosAsociados_Perfiles_Departamentos_Perfiles", 0)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaDepar")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubDepartamento")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Pantalla")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Depto_Venta")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Grafico")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Abreviada")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_1")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_2")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_3")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Fondo")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Letra")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva_Venta")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresoras_Aux")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vendible")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Libre")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Confimacion_Precio")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Peso")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comisionable")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Dos_Por_Uno")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Imprimir_Ticket_Si_Valor_Cero")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Avisar_Si_Precio_O_Unid_Cero")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Avisar_Modif_Precio_Peso")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision1")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision2")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision3")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision4")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision5")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_1")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_2")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_3")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_4")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_5")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_6")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_7")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_8")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_9")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_2")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_3")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_4")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_5")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_6")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_7")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_8")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_9")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_2")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_3")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_4")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_5")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_6")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_7")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_8")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_9")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_2")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_3")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_4")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_5")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_6")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_7")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_8")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_9")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_2")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_3")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_4")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_5")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_6")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_7")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_8")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_9")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_2")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_3")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_4")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_5")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_6")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_7")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_8")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_9")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_2")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_3")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_4")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_5")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_6")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_7")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_8")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_9")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_2")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_3")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_4")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_5")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_6")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_7")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_8")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_9")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_2")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_3")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_4")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_5")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_6")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_7")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_8")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_9")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Perfil_Comentario")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Coment_Auto")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Combinable")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Combinado")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_1")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_2")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_3")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_4")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_5")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_1")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_2")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_3")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_4")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_5")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Siempre_Combinado")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Obligatoriedad_Combinado")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Asociacion_Combinado")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Depto_Asoc_Combinado")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Maxipantalla_Asoc_Combinado")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Puntos")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Extras")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Por_Cada_X_Importe")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalar_Y_Puntos")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Regalo")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Necesarios_Art_Regalo")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Modificable")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Por_Cada_Unidad")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Aplicar_x_Unidades")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Tipo_Aplicar")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Plu_Aplicar")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Depar_Aplicar")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Tipo_Precio_Aplicar")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Desc_Texto_Oferta")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Coste_Manual_En_Ventas")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_Manual")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial_Oferta")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Oferta")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Activa")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta1_Precio")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta1_Dto")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Cada_x_Uds")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_x_Uds_Regalo")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Plu_Regalo")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Descrip_Regalo")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Primeras_x_Uds")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_TipoPrecio_Primeras")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Precio_Primeras")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Siguientes_x_Uds")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Precio_Siguientes")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta4_Cada_x_Uds")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta4_Precio")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ArticuloModificado")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_1")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_2")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_3")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_1")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_2")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_3")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_ConRebajas")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio_PorTyc")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Visible_EnTpv")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_1")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_1")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_1")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_1")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_2")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_2")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_2")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_2")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_3")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_3")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_3")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_3")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_4")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_4")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_4")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_4")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocSugerencias")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Prefijo_Texto_Oferta")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Proporciones")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Combinados")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Dep_Regalo")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NO_VenderComoInvitacion")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_TipoPrecio_Primeras")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProfileDepartmentArticlesForm))
        Me.Panel1 = New Windows.Forms.Panel()
        Me.Panel2 = New Windows.Forms.Panel()
        Me.LblCodigo = New Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.ProfileBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.ProfileDataSet = New CapaDatos.DsPerfilesArticulos()
        Me.LblDescripcion = New Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Label2 = New Windows.Forms.Label()
        Me.Label1 = New Windows.Forms.Label()
        Me.DepartmentGrid = New CapaUtil.TellaNoGrid()
        Me.DepartmentBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.ItemGrid = New CapaUtil.TellaNoGrid()
        Me.ItemBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.NewLineButton = New Windows.Forms.ToolStripButton()
        Me.InsertLineButton = New Windows.Forms.ToolStripButton()
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveLineUpButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveLineDownButton = New System.Windows.Forms.ToolStripButton()
        Me.EditItemButton = New System.Windows.Forms.ToolStripButton()
        Me.UtilitiesDropDown = New Windows.Forms.ToolStripDropDownButton()
        Me.CopyAllMenuItem = New Windows.Forms.ToolStripMenuItem()
        Me.CopyDepartmentsMenuItem = New Windows.Forms.ToolStripMenuItem()
        Me.CopyItemsAllDepartmentsMenuItem = New Windows.Forms.ToolStripMenuItem()
        Me.CopyItemsSelectedDepartmentMenuItem = New Windows.Forms.ToolStripMenuItem()
        Me.SortItemsByDescriptionMenuItem = New Windows.Forms.ToolStripMenuItem()
        Me.CopyDepartmentToProfileMenuItem = New Windows.Forms.ToolStripMenuItem()
        Me.CopyProfileButton = New System.Windows.Forms.ToolStripButton()
        Me.ClearModifiedButton = New System.Windows.Forms.ToolStripButton()
        Me.ToggleDiscountsButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyProfileItemsButton = New System.Windows.Forms.ToolStripButton()
        Me.DepartmentLinkBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.SpecialOptionButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainToolStrip.SuspendLayout()
        CType(Me.DepartmentLinkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DepartmentGrid)
        Me.Panel1.Controls.Add(Me.ItemGrid)
        Me.Panel1.Location = New System.Drawing.Point(4, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(975, 611)
        Me.Panel1.TabIndex = 32
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LblCodigo)
        Me.Panel2.Controls.Add(Me.Descripcion)
        Me.Panel2.Controls.Add(Me.LblDescripcion)
        Me.Panel2.Controls.Add(Me.Codigo)
        Me.Panel2.Controls.Add(Me.CodigoBuscar)
        Me.Panel2.Location = New System.Drawing.Point(6, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(961, 32)
        Me.Panel2.TabIndex = 94
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(148, 9)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 14)
        Me.LblCodigo.TabIndex = 85
        Me.LblCodigo.Text = "Código"
        '
        'Descripcion
        '
        Appearance1.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Descripcion.Appearance = Appearance1
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(400, 5)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(412, 22)
        Me.Descripcion.TabIndex = 88
        '
        'ProfileBindingSource
        '
        Me.ProfileBindingSource.DataMember = "Perfiles_Terminal"
        Me.ProfileBindingSource.DataSource = Me.ProfileDataSet
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsPerfilesArticulos"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(322, 9)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(72, 14)
        Me.LblDescripcion.TabIndex = 87
        Me.LblDescripcion.Text = "Descripción"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(200, 5)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(57, 22)
        Me.Codigo.TabIndex = 86
        Me.Codigo.Value = 0
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(263, 5)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 90
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(7, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 14)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Artículos"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(6, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 14)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Departamentos"
        '
        'DepartmentGrid
        '
        Me.DepartmentGrid.ArribaAbajo = False
        Me.DepartmentGrid.AsignarLayoutEdicion = True
        Me.DepartmentGrid.AsignarLayoutLectura = False
        Me.DepartmentGrid.BloquearEdicion = False
        Me.DepartmentGrid.DataSource = Me.DepartmentBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DepartmentGrid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn20.Header.VisiblePosition = 2
        UltraGridColumn21.Header.VisiblePosition = 3
        UltraGridColumn22.Header.VisiblePosition = 4
        UltraGridColumn23.Header.VisiblePosition = 5
        UltraGridColumn24.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.DepartmentGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DepartmentGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.DepartmentGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DepartmentGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.DepartmentGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DepartmentGrid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DepartmentGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DepartmentGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DepartmentGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DepartmentGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.DepartmentGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.DepartmentGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentGrid.Location = New System.Drawing.Point(6, 59)
        Me.DepartmentGrid.Name = "Departamentos_Perfiles"
        Me.DepartmentGrid.Size = New System.Drawing.Size(961, 226)
        Me.DepartmentGrid.TabIndex = 91
        '
        'DepartmentBindingSource
        '
        Me.DepartmentBindingSource.DataMember = "FK_Departamentos_Perfiles_Perfiles_Terminal"
        Me.DepartmentBindingSource.DataSource = Me.ProfileBindingSource
        '
        'ItemGrid
        '
        Me.ItemGrid.ArribaAbajo = False
        Me.ItemGrid.AsignarLayoutEdicion = True
        Me.ItemGrid.AsignarLayoutLectura = False
        Me.ItemGrid.BloquearEdicion = False
        Me.ItemGrid.DataSource = Me.ItemBindingSource
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Appearance = Appearance12
        UltraGridColumn26.Header.VisiblePosition = 0
        UltraGridColumn27.Header.VisiblePosition = 1
        UltraGridColumn28.Header.VisiblePosition = 2
        UltraGridColumn29.Header.VisiblePosition = 3
        UltraGridColumn30.Header.VisiblePosition = 4
        UltraGridColumn31.Header.VisiblePosition = 5
        UltraGridColumn32.Header.VisiblePosition = 6
        UltraGridColumn33.Header.VisiblePosition = 7
        UltraGridColumn34.Header.VisiblePosition = 8
        UltraGridColumn35.Header.VisiblePosition = 9
        UltraGridColumn36.Header.VisiblePosition = 10
        UltraGridColumn37.Header.VisiblePosition = 11
        UltraGridColumn38.Header.VisiblePosition = 12
        UltraGridColumn39.Header.VisiblePosition = 13
        UltraGridColumn40.Header.VisiblePosition = 14
        UltraGridColumn41.Header.VisiblePosition = 15
        UltraGridColumn42.Header.VisiblePosition = 16
        UltraGridColumn43.Header.VisiblePosition = 17
        UltraGridColumn44.Header.VisiblePosition = 18
        UltraGridColumn45.Header.VisiblePosition = 19
        UltraGridColumn46.Header.VisiblePosition = 20
        UltraGridColumn47.Header.VisiblePosition = 21
        UltraGridColumn48.Header.VisiblePosition = 22
        UltraGridColumn49.Header.VisiblePosition = 23
        UltraGridColumn50.Header.VisiblePosition = 24
        UltraGridColumn51.Header.VisiblePosition = 25
        UltraGridColumn52.Header.VisiblePosition = 26
        UltraGridColumn53.Header.VisiblePosition = 27
        UltraGridColumn54.Header.VisiblePosition = 28
        UltraGridColumn55.Header.VisiblePosition = 29
        UltraGridColumn56.Header.VisiblePosition = 30
        UltraGridColumn57.Header.VisiblePosition = 31
        UltraGridColumn58.Header.VisiblePosition = 32
        UltraGridColumn59.Header.VisiblePosition = 33
        UltraGridColumn60.Header.VisiblePosition = 34
        UltraGridColumn61.Header.VisiblePosition = 35
        UltraGridColumn62.Header.VisiblePosition = 36
        UltraGridColumn63.Header.VisiblePosition = 37
        UltraGridColumn64.Header.VisiblePosition = 38
        UltraGridColumn65.Header.VisiblePosition = 39
        UltraGridColumn66.Header.VisiblePosition = 40
        UltraGridColumn67.Header.VisiblePosition = 41
        UltraGridColumn68.Header.VisiblePosition = 42
        UltraGridColumn69.Header.VisiblePosition = 43
        UltraGridColumn70.Header.VisiblePosition = 44
        UltraGridColumn71.Header.VisiblePosition = 45
        UltraGridColumn72.Header.VisiblePosition = 46
        UltraGridColumn73.Header.VisiblePosition = 47
        UltraGridColumn74.Header.VisiblePosition = 48
        UltraGridColumn75.Header.VisiblePosition = 49
        UltraGridColumn76.Header.VisiblePosition = 50
        UltraGridColumn77.Header.VisiblePosition = 51
        UltraGridColumn78.Header.VisiblePosition = 52
        UltraGridColumn79.Header.VisiblePosition = 53
        UltraGridColumn80.Header.VisiblePosition = 54
        UltraGridColumn81.Header.VisiblePosition = 55
        UltraGridColumn82.Header.VisiblePosition = 56
        UltraGridColumn83.Header.VisiblePosition = 57
        UltraGridColumn84.Header.VisiblePosition = 58
        UltraGridColumn85.Header.VisiblePosition = 59
        UltraGridColumn86.Header.VisiblePosition = 60
        UltraGridColumn87.Header.VisiblePosition = 61
        UltraGridColumn88.Header.VisiblePosition = 62
        UltraGridColumn89.Header.VisiblePosition = 63
        UltraGridColumn90.Header.VisiblePosition = 64
        UltraGridColumn91.Header.VisiblePosition = 65
        UltraGridColumn92.Header.VisiblePosition = 66
        UltraGridColumn93.Header.VisiblePosition = 67
        UltraGridColumn94.Header.VisiblePosition = 68
        UltraGridColumn95.Header.VisiblePosition = 69
        UltraGridColumn96.Header.VisiblePosition = 70
        UltraGridColumn97.Header.VisiblePosition = 71
        UltraGridColumn98.Header.VisiblePosition = 72
        UltraGridColumn99.Header.VisiblePosition = 73
        UltraGridColumn100.Header.VisiblePosition = 74
        UltraGridColumn101.Header.VisiblePosition = 75
        UltraGridColumn102.Header.VisiblePosition = 76
        UltraGridColumn103.Header.VisiblePosition = 77
        UltraGridColumn104.Header.VisiblePosition = 78
        UltraGridColumn105.Header.VisiblePosition = 79
        UltraGridColumn106.Header.VisiblePosition = 80
        UltraGridColumn107.Header.VisiblePosition = 81
        UltraGridColumn108.Header.VisiblePosition = 82
        UltraGridColumn109.Header.VisiblePosition = 83
        UltraGridColumn110.Header.VisiblePosition = 84
        UltraGridColumn111.Header.VisiblePosition = 85
        UltraGridColumn112.Header.VisiblePosition = 86
        UltraGridColumn113.Header.VisiblePosition = 87
        UltraGridColumn114.Header.VisiblePosition = 88
        UltraGridColumn115.Header.VisiblePosition = 89
        UltraGridColumn116.Header.VisiblePosition = 90
        UltraGridColumn117.Header.VisiblePosition = 91
        UltraGridColumn118.Header.VisiblePosition = 92
        UltraGridColumn119.Header.VisiblePosition = 93
        UltraGridColumn120.Header.VisiblePosition = 94
        UltraGridColumn121.Header.VisiblePosition = 95
        UltraGridColumn122.Header.VisiblePosition = 96
        UltraGridColumn123.Header.VisiblePosition = 97
        UltraGridColumn124.Header.VisiblePosition = 98
        UltraGridColumn125.Header.VisiblePosition = 99
        UltraGridColumn126.Header.VisiblePosition = 100
        UltraGridColumn127.Header.VisiblePosition = 101
        UltraGridColumn128.Header.VisiblePosition = 102
        UltraGridColumn129.Header.VisiblePosition = 103
        UltraGridColumn130.Header.VisiblePosition = 104
        UltraGridColumn131.Header.VisiblePosition = 105
        UltraGridColumn132.Header.VisiblePosition = 106
        UltraGridColumn133.Header.VisiblePosition = 107
        UltraGridColumn134.Header.VisiblePosition = 108
        UltraGridColumn135.Header.VisiblePosition = 109
        UltraGridColumn136.Header.VisiblePosition = 110
        UltraGridColumn137.Header.VisiblePosition = 111
        UltraGridColumn138.Header.VisiblePosition = 112
        UltraGridColumn139.Header.VisiblePosition = 113
        UltraGridColumn140.Header.VisiblePosition = 114
        UltraGridColumn141.Header.VisiblePosition = 115
        UltraGridColumn142.Header.VisiblePosition = 116
        UltraGridColumn143.Header.VisiblePosition = 117
        UltraGridColumn144.Header.VisiblePosition = 118
        UltraGridColumn145.Header.VisiblePosition = 119
        UltraGridColumn146.Header.VisiblePosition = 120
        UltraGridColumn147.Header.VisiblePosition = 121
        UltraGridColumn148.Header.VisiblePosition = 122
        UltraGridColumn149.Header.VisiblePosition = 123
        UltraGridColumn150.Header.VisiblePosition = 124
        UltraGridColumn151.Header.VisiblePosition = 125
        UltraGridColumn152.Header.VisiblePosition = 126
        UltraGridColumn153.Header.VisiblePosition = 127
        UltraGridColumn154.Header.VisiblePosition = 128
        UltraGridColumn155.Header.VisiblePosition = 129
        UltraGridColumn156.Header.VisiblePosition = 130
        UltraGridColumn157.Header.VisiblePosition = 131
        UltraGridColumn158.Header.VisiblePosition = 132
        UltraGridColumn159.Header.VisiblePosition = 133
        UltraGridColumn160.Header.VisiblePosition = 134
        UltraGridColumn161.Header.VisiblePosition = 135
        UltraGridColumn162.Header.VisiblePosition = 136
        UltraGridColumn163.Header.VisiblePosition = 137
        UltraGridColumn164.Header.VisiblePosition = 138
        UltraGridColumn165.Header.VisiblePosition = 139
        UltraGridColumn166.Header.VisiblePosition = 140
        UltraGridColumn167.Header.VisiblePosition = 141
        UltraGridColumn168.Header.VisiblePosition = 142
        UltraGridColumn169.Header.VisiblePosition = 143
        UltraGridColumn170.Header.VisiblePosition = 144
        UltraGridColumn171.Header.VisiblePosition = 145
        UltraGridColumn172.Header.VisiblePosition = 146
        UltraGridColumn173.Header.VisiblePosition = 147
        UltraGridColumn174.Header.VisiblePosition = 148
        UltraGridColumn175.Header.VisiblePosition = 149
        UltraGridColumn176.Header.VisiblePosition = 150
        UltraGridColumn177.Header.VisiblePosition = 151
        UltraGridColumn178.Header.VisiblePosition = 152
        UltraGridColumn179.Header.VisiblePosition = 153
        UltraGridColumn180.Header.VisiblePosition = 154
        UltraGridColumn181.Header.VisiblePosition = 155
        UltraGridColumn182.Header.VisiblePosition = 156
        UltraGridColumn183.Header.VisiblePosition = 157
        UltraGridColumn184.Header.VisiblePosition = 158
        UltraGridColumn185.Header.VisiblePosition = 159
        UltraGridColumn186.Header.VisiblePosition = 160
        UltraGridColumn187.Header.VisiblePosition = 161
        UltraGridColumn188.Header.VisiblePosition = 162
        UltraGridColumn189.Header.VisiblePosition = 163
        UltraGridColumn190.Header.VisiblePosition = 164
        UltraGridColumn191.Header.VisiblePosition = 165
        UltraGridColumn192.Header.VisiblePosition = 166
        UltraGridColumn193.Header.VisiblePosition = 167
        UltraGridColumn194.Header.VisiblePosition = 168
        UltraGridColumn195.Header.VisiblePosition = 169
        UltraGridColumn196.Header.VisiblePosition = 170
        UltraGridColumn197.Header.VisiblePosition = 171
        UltraGridColumn198.Header.VisiblePosition = 172
        UltraGridColumn199.Header.VisiblePosition = 173
        UltraGridColumn200.Header.VisiblePosition = 174
        UltraGridColumn201.Header.VisiblePosition = 175
        UltraGridColumn202.Header.VisiblePosition = 176
        UltraGridColumn203.Header.VisiblePosition = 177
        UltraGridColumn204.Header.VisiblePosition = 178
        UltraGridColumn205.Header.VisiblePosition = 179
        UltraGridColumn206.Header.VisiblePosition = 180
        UltraGridColumn207.Header.VisiblePosition = 181
        UltraGridColumn208.Header.VisiblePosition = 182
        UltraGridColumn209.Header.VisiblePosition = 183
        UltraGridColumn210.Header.VisiblePosition = 184
        UltraGridColumn211.Header.VisiblePosition = 185
        UltraGridColumn212.Header.VisiblePosition = 186
        UltraGridColumn213.Header.VisiblePosition = 187
        UltraGridColumn214.Header.VisiblePosition = 188
        UltraGridColumn215.Header.VisiblePosition = 189
        UltraGridColumn216.Header.VisiblePosition = 190
        UltraGridColumn217.Header.VisiblePosition = 191
        UltraGridColumn218.Header.VisiblePosition = 192
        UltraGridColumn219.Header.VisiblePosition = 193
        UltraGridColumn220.Header.VisiblePosition = 194
        UltraGridColumn221.Header.VisiblePosition = 195
        UltraGridColumn222.Header.VisiblePosition = 196
        UltraGridColumn223.Header.VisiblePosition = 197
        UltraGridColumn224.Header.VisiblePosition = 198
        UltraGridColumn225.Header.VisiblePosition = 199
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225})
        Me.ItemGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ItemGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ItemGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.ItemGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ItemGrid.DisplayLayout.Override.FixedRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ItemGrid.DisplayLayout.Override.HeaderAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Override.RowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance21
        Me.ItemGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.ItemGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemGrid.Location = New System.Drawing.Point(8, 305)
        Me.ItemGrid.Name = "Articulos_Perfil"
        Me.ItemGrid.Size = New System.Drawing.Size(959, 301)
        Me.ItemGrid.TabIndex = 89
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "FK_Articulos_Perfil_Perfiles_Terminal"
        Me.ItemBindingSource.DataSource = Me.ProfileBindingSource
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New Windows.Forms.ToolStripItem() {Me.NewLineButton, Me.InsertLineButton, Me.DeleteLineButton, Me.MoveLineUpButton, Me.MoveLineDownButton, Me.EditItemButton, Me.UtilitiesDropDown, Me.CopyProfileButton, Me.ClearModifiedButton, Me.ToggleDiscountsButton, Me.CopyProfileItemsButton, Me.SpecialOptionButton})
        Me.MainToolStrip.LayoutStyle = Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 658)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(984, 46)
        Me.MainToolStrip.TabIndex = 33
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'NewLineButton
        '
        Me.NewLineButton.Image = My.Resources.Resources.yqz
        Me.NewLineButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.NewLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewLineButton.Name = "tsbNuevaLinea"
        Me.NewLineButton.Size = New System.Drawing.Size(92, 20)
        Me.NewLineButton.Text = "Nueva Línea"
        '
        'InsertLineButton
        '
        Me.InsertLineButton.Image = My.Resources.Resources.yqe
        Me.InsertLineButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InsertLineButton.Name = "TsbInsertarLinea"
        Me.InsertLineButton.Size = New System.Drawing.Size(97, 20)
        Me.InsertLineButton.Text = "Insertar Línea"
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.Image = My.Resources.Resources.ypv
        Me.DeleteLineButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "TsbBorrarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(90, 20)
        Me.DeleteLineButton.Text = "Borrar Línea"
        '
        'MoveLineUpButton
        '
        Me.MoveLineUpButton.Image = My.Resources.Resources.yqi
        Me.MoveLineUpButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.MoveLineUpButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MoveLineUpButton.Name = "TsbSubirLinea"
        Me.MoveLineUpButton.Size = New System.Drawing.Size(81, 19)
        Me.MoveLineUpButton.Text = "Subir Línea"
        '
        'MoveLineDownButton
        '
        Me.MoveLineDownButton.Image = My.Resources.Resources.yqh
        Me.MoveLineDownButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.MoveLineDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MoveLineDownButton.Name = "TsbBajarLinea"
        Me.MoveLineDownButton.Size = New System.Drawing.Size(80, 19)
        Me.MoveLineDownButton.Text = "Bajar Línea"
        '
        'EditItemButton
        '
        Me.EditItemButton.Image = My.Resources.Resources.yqd
        Me.EditItemButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.EditItemButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditItemButton.Name = "TsbArticulos"
        Me.EditItemButton.Size = New System.Drawing.Size(123, 20)
        Me.EditItemButton.Text = "Modificar Artículo"
        '
        'UtilitiesDropDown
        '
        Me.UtilitiesDropDown.DropDownItems.AddRange(New Windows.Forms.ToolStripItem() {Me.CopyAllMenuItem, Me.CopyDepartmentsMenuItem, Me.CopyItemsAllDepartmentsMenuItem, Me.CopyItemsSelectedDepartmentMenuItem, Me.SortItemsByDescriptionMenuItem, Me.CopyDepartmentToProfileMenuItem})
        Me.UtilitiesDropDown.Image = My.Resources.Resources.yqy
        Me.UtilitiesDropDown.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.UtilitiesDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UtilitiesDropDown.Name = "TsbCopiar"
        Me.UtilitiesDropDown.Size = New System.Drawing.Size(88, 20)
        Me.UtilitiesDropDown.Text = "Utilidades"
        '
        'CopyAllMenuItem
        '
        Me.CopyAllMenuItem.Name = "CopiarTodoToolStripMenuItem"
        Me.CopyAllMenuItem.Size = New System.Drawing.Size(359, 22)
        Me.CopyAllMenuItem.Text = "Copiar  Todos los Departamentos y Todos los Artículos"
        '
        'CopyDepartmentsMenuItem
        '
        Me.CopyDepartmentsMenuItem.Name = "CopiarGruposDeComentariosToolStripMenuItem"
        Me.CopyDepartmentsMenuItem.Size = New System.Drawing.Size(359, 22)
        Me.CopyDepartmentsMenuItem.Text = "Copiar Todos los Departamentos"
        '
        'CopyItemsAllDepartmentsMenuItem
        '
        Me.CopyItemsAllDepartmentsMenuItem.Name = "CopiarTodosLosArtículosDeTodosLosDepartamentosToolStripMenuItem"
        Me.CopyItemsAllDepartmentsMenuItem.Size = New System.Drawing.Size(359, 22)
        Me.CopyItemsAllDepartmentsMenuItem.Text = "Copiar Artículos de los Departamentos"
        '
        'CopyItemsSelectedDepartmentMenuItem
        '
        Me.CopyItemsSelectedDepartmentMenuItem.Name = "CopiarArtículosToolStripMenuItem"
        Me.CopyItemsSelectedDepartmentMenuItem.Size = New System.Drawing.Size(359, 22)
        Me.CopyItemsSelectedDepartmentMenuItem.Text = "Copiar Artículos del Departamento Seleccionado"
        '
        'SortItemsByDescriptionMenuItem
        '
        Me.SortItemsByDescriptionMenuItem.Name = "OrdenarArtículosPorDescripciónToolStripMenuItem"
        Me.SortItemsByDescriptionMenuItem.Size = New System.Drawing.Size(359, 22)
        Me.SortItemsByDescriptionMenuItem.Text = "Ordenar Artículos por Descripción"
        '
        'CopyDepartmentToProfileMenuItem
        '
        Me.CopyDepartmentToProfileMenuItem.Name = "CopiarDepartamentoSeleccionadoAOtroPerfilToolStripMenuItem"
        Me.CopyDepartmentToProfileMenuItem.Size = New System.Drawing.Size(359, 22)
        Me.CopyDepartmentToProfileMenuItem.Text = "Copiar Departamento Seleccionado a otro Perfil"
        '
        'CopyProfileButton
        '
        Me.CopyProfileButton.Image = My.Resources.Resources.ypy
        Me.CopyProfileButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyProfileButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyProfileButton.Name = "TsbCopiarPerfil"
        Me.CopyProfileButton.Size = New System.Drawing.Size(92, 20)
        Me.CopyProfileButton.Text = "Copiar Perfil"
        '
        'ClearModifiedButton
        '
        Me.ClearModifiedButton.Image = My.Resources.Resources.yqq
        Me.ClearModifiedButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.ClearModifiedButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClearModifiedButton.Name = "ToolStripDesmarcarModificados"
        Me.ClearModifiedButton.Size = New System.Drawing.Size(152, 20)
        Me.ClearModifiedButton.Text = "Desmarcar Modificados"
        Me.ClearModifiedButton.ToolTipText = "Desmarcar Indicador de Artículos Modificados"
        '
        'ToggleDiscountsButton
        '
        Me.ToggleDiscountsButton.Image = My.Resources.Resources.yqq
        Me.ToggleDiscountsButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.ToggleDiscountsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToggleDiscountsButton.Name = "TsbMostrarOcultarDto"
        Me.ToggleDiscountsButton.Size = New System.Drawing.Size(84, 20)
        Me.ToggleDiscountsButton.Text = "Ocult. Dto."
        Me.ToggleDiscountsButton.ToolTipText = "Ocultar Columnas de Descuento"
        '
        'CopyProfileItemsButton
        '
        Me.CopyProfileItemsButton.Image = My.Resources.Resources.ypy
        Me.CopyProfileItemsButton.ImageScaling = Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyProfileItemsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyProfileItemsButton.Name = "TSBCopiarArtDelPerfilAArt"
        Me.CopyProfileItemsButton.Size = New System.Drawing.Size(164, 20)
        Me.CopyProfileItemsButton.Text = "Copiar Art. del Perfil a Art."
        Me.CopyProfileItemsButton.ToolTipText = "Copiar Artículos En Perfil A Artículos"
        '
        'DepartmentLinkBindingSource
        '
        Me.DepartmentLinkBindingSource.DataMember = "FK_DepartamentosAsociados_Perfiles_Departamentos_Perfiles"
        Me.DepartmentLinkBindingSource.DataSource = Me.DepartmentBindingSource
        '
        'SpecialOptionButton
        '
        Me.SpecialOptionButton.Image = CType(resources.GetObject("BtnOpcionEspecial.Image"), System.Drawing.Image)
        Me.SpecialOptionButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpecialOptionButton.Name = "BtnOpcionEspecial"
        Me.SpecialOptionButton.Size = New System.Drawing.Size(166, 20)
        Me.SpecialOptionButton.Text = "Copiar Precio a Desc.Abre."
        Me.SpecialOptionButton.Visible = False
        '
        'FormPerfilesDepartamentosArticulos
        '
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Name = "FormPerfilesDepartamentosArticulos"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        CType(Me.DepartmentLinkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
