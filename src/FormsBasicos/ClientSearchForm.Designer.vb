Partial Class ClientSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.Container
    Friend WithEvents NoFocusButton14 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButton7 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButton6 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoLabel6 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents SearchTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel8 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResultsList As System.Windows.Forms.ListBox
    Friend WithEvents NoFocusButton4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LblRemitente As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InfoLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents InfoLabel11 As System.Windows.Forms.Label
    Friend WithEvents ClickButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat8 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientGrid1 As CapaUtil.TellaNoGrid
    Friend WithEvents ClientBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsDataSet As CapaDatos.DsClientes
    Friend WithEvents NoFocusButton8 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ClickButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ClickButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ClickButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ClientGrid2 As CapaUtil.TellaNoGrid
    Friend WithEvents ClientBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsSdoDataSet As CapaDatos.DsClientesSDO
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton12 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelFormat6 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton13 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelFormat7 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents NoFocusButton9 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton10 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelFormat4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NoFocusButton11 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelFormat5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents NoFocusButton15 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoLabel12 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel13 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel14 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel15 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel16 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel17 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel18 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents ResultsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlanningDataSet As CapaDatos.DsPlanning

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Clientes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alias")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descuento")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Habitual")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recargo_Equiv")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dia_Pago1")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dia_Pago2")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Credito")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturar_Desde_Tpv_Que_Hacer")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Facturar")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedir_Cobro_Facturar_Tpv")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Pendiente_Cobrar")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Pendiente_Facturar")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Credito_Pendiente")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Max_Credito")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Avisar_Credito_Superado")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Pend_Si_Credito_Superado")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Emitir_Fra_Por_Empleado")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Alta")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Web")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Envio")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Envio")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Envio")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Envio")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Envio")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Envio")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Envio")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Envio")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Agencia_Transporte")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Retencion")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Retencion")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Copias_Fra")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Pedidos")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Albaranes")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Facturas")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Credito_Disponible")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloquear_Si_Credito_Superado")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Banco")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Banco")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono_Banco")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Banco")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Zona")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloquear_Ventas")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Bloqueo")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Bloqueo")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Bloqueo")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Una_Fra_Por_Albaran")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Minimo_A_Facturar")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones1")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones2")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones3")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones4")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones1")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones2")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones3")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones4")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones1")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones2")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones3")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones4")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones1")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones2")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones3")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones4")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("En_Vacaciones_No_Pedidos")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("En_Vacaciones_No_Albaranes")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("En_Vacaciones_No_Facturas")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Responsable_Trazabilidad")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Trazabilidad")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Trazabilidad")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Trazabilidad")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Trazabilidad")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Trazabilidad")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Trazabilidad")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pais")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoEnviar_Documentacion_Email")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Persona_QueEfectua_BloqueoVentas")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Retencion_Comercial")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnaFra_Por_Delegacion")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Cliente")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tpv_QueTarifaAplicar")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RiesgoEnEmpresaDeCredito")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Remesa")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Tarifa_En_Venta")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaranes_No_Valorados")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Modificado")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Ofertas_En_TPV")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Cliente")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Venta_Tpv")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Opcion_Documentos_Tpv")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Relaciones_Publicas")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClienteDePago_EnTicketsPendientes")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Foto")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Nacimiento")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hombre_Mujer")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Fecha1")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Fecha2")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Fecha3")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Descripcion1")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Descripcion2")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Descripcion3")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Dia1")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Dia2")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Dia3")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDia1")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDia2")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDia3")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes1")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes2")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes3")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes4")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes5")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes6")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDiaMes1")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDiaMes2")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDiaMes3")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada1")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada2")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada3")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada4")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada5")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviar_Email_Publicidad")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Fusion")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Fusion")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Deshabilitar_Sin_Empleado")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Cobrado_Albaranes")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_BIC")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Estado_Recibos")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_IBAM_Anterior")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Cta_Corriente_Anterior")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_Cambio_Cuenta")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_cambio_Banco")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Mandato")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Fecha_Mandato")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Comunicar_Ref_Mandato")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Pais")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pulsera")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvisosEnAlbaranes")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle_SDO")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_SDO")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle_Envio_SDO")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Envio_SDO")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Envio_SDO")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Envio_SDO")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio_SDO")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo_Envio_SDO")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil_Envio_SDO")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega_Cliente_SDO")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido1_SDO")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido2_SDO")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido3_SDO")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido4_SDO")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Ultimo_Consumo_SDO")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ultimo_Consumo_SDO")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Ultimo_Consumo_SDO")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Ultimo_Consumo_SDO")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Ultimo_Consumo_SDO")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_Mes_SDO")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Mes_SDO")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mes_Ventas_SDO")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_ventas_Anyo_SDO")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Anyo_SDO")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anyo_Ventas_SDO")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_SDO")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_SDO")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Venta_Tpv2")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Venta_Tpv3")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil_Plus")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_CaducidadTarjeta")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubTarjeta_Activa")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Inactivo")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Cliente_Inactivo")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Cliente_Empleados_Clientes")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_Delegaciones_Clientes")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_PersonasContacto_Clientes")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_PreciosPactadosArticulos_Clientes")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_Fotos_Clientes")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Cliente_Empleados_Clientes", 0)
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Limite_Credito_Diario")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_Delegaciones_Clientes", 0)
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Agencia")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Agencia")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Persona_Contacto")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_PersonasContacto_Clientes", 0)
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cargo")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_mail")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_PreciosPactadosArticulos_Clientes", 0)
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Iva")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Con_Iva")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_Fotos_Clientes", 0)
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentarios")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Tpv_ClientesSD", -1)
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle_Envio")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Envio")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Envio")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Zona_Envio")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Zona_Envio")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Envio")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo_Envio")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil_Envio")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega_Cliente")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido1")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido2")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido3")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido4")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Calle")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio_Oferta_Calle")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Oferta_Calle")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Zona")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio_Oferta_Zona")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Oferta_Zona")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Zona")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Ultimo_Consumo")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ultimo_Consumo")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Ultimo_Consumo")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Ultimo_Consumo")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Ultimo_Consumo")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_Mes")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Mes")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mes_Ventas")
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_Anyo")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Anyo")
        Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anyo_Ventas")
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas")
        Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas")
        Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil_Plus")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PlanningCitas", -1)
        Dim UltraGridColumn293 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPlanning")
        Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn295 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServicioEmpleadoLinea")
        Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicialLinea")
        Dim UltraGridColumn297 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PlanningDescripcion")
        Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinalLinea")
        Dim UltraGridColumn299 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodEmpleado")
        Dim UltraGridColumn300 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClienteCodigo")
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClienteNombre")
        Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinalDescripcion")
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicialDescripcion")
        Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServicioEmpleadoDescripcion")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CitaDescripcion")
        Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo")
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil")
        Dim UltraGridColumn308 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServicioEmpleadoCodigo")
        Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PlanningCitas_Planning_Cita_Articulo")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PlanningCitas_Planning_Cita_Articulo", 0)
        Dim UltraGridColumn310 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPlanning")
        Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinHorario")
        Dim UltraGridColumn312 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinServicioEmpleado")
        Dim UltraGridColumn313 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn314 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn315 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn316 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodArticulo")
        Dim UltraGridColumn317 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NoFocusButton14 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton7 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton6 = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoLabel6 = New System.Windows.Forms.Label()
        Me.NoFocusButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton1 = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.SearchTextEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.InfoLabel8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.InfoLabel9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.InfoLabel10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.InfoLabel7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NoFocusButton5 = New CapaUtil.TellaNoBotonSinFoco()
        Me.ResultsList = New System.Windows.Forms.ListBox()
        Me.NoFocusButton4 = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoLabel5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoEditorFecha()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.CheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.LblRemitente = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.InfoLabel4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NoFocusButton3 = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoLabel1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.InfoLabel2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InfoLabel3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.InfoLabel11 = New System.Windows.Forms.Label()
        Me.ClickButton4 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat8 = New CapaUtil.TellaNoLabelFormat()
        Me.ClientGrid1 = New CapaUtil.TellaNoGrid()
        Me.ClientBindingSource1 = New System.Windows.Forms.BindingSource(Me._components)
        Me.ClientsDataSet = New CapaDatos.DsClientes()
        Me.NoFocusButton8 = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ClickButton3 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat3 = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ClickButton2 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat2 = New CapaUtil.TellaNoLabelFormat()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ClickButton1 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat1 = New CapaUtil.TellaNoLabelFormat()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ClientGrid2 = New CapaUtil.TellaNoGrid()
        Me.ClientBindingSource2 = New System.Windows.Forms.BindingSource(Me._components)
        Me.ClientsSdoDataSet = New CapaDatos.DsClientesSDO()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NoFocusButton12 = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelFormat6 = New CapaUtil.TellaNoLabelFormat()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NoFocusButton13 = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelFormat7 = New CapaUtil.TellaNoLabelFormat()
        Me.NoFocusButton9 = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NoFocusButton10 = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelFormat4 = New CapaUtil.TellaNoLabelFormat()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NoFocusButton11 = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelFormat5 = New CapaUtil.TellaNoLabelFormat()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.NoFocusButton15 = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoLabel12 = New System.Windows.Forms.Label()
        Me.InfoLabel13 = New System.Windows.Forms.Label()
        Me.InfoLabel14 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.InfoLabel15 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.InfoLabel16 = New System.Windows.Forms.Label()
        Me.InfoLabel17 = New System.Windows.Forms.Label()
        Me.InfoLabel18 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.ResultsGrid = New CapaUtil.TellaNoGrid()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.PlanningDataSet = New CapaDatos.DsPlanning()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.SearchTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.ClientGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.ClientGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsSdoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.InfoLabel6)
        Me.PanelPie.Controls.Add(Me.NoFocusButton14)
        Me.PanelPie.Controls.Add(Me.NoFocusButton1)
        Me.PanelPie.Controls.Add(Me.NoFocusButton2)
        Me.PanelPie.Controls.Add(Me.NoFocusButton6)
        Me.PanelPie.Controls.Add(Me.NoFocusButton7)
        Me.PanelPie.Location = New System.Drawing.Point(0, 565)
        Me.PanelPie.Size = New System.Drawing.Size(735, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel3)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.Panel7)
        Me.PanelPpal.Controls.Add(Me.Panel5)
        Me.PanelPpal.Controls.Add(Me.Panel8)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(735, 634)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel8, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel7, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'NoFocusButton14
        '
        Me.NoFocusButton14.Appearance = Appearance1
        Me.NoFocusButton14.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton14.ConHover = True
        Me.NoFocusButton14.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton14.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.NoFocusButton14.Image = Nothing
        Me.NoFocusButton14.Location = New System.Drawing.Point(215, 13)
        Me.NoFocusButton14.Name = "BtnAyuda"
        Me.NoFocusButton14.PressedAppearance = Appearance1
        Me.NoFocusButton14.Size = New System.Drawing.Size(140, 40)
        Me.NoFocusButton14.TabIndex = 99
        Me.NoFocusButton14.Text = "Ayuda"
        Me.NoFocusButton14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton14.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'NoFocusButton7
        '
        Me.NoFocusButton7.Appearance = Appearance2
        Me.NoFocusButton7.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton7.ConHover = True
        Me.NoFocusButton7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton7.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton7.Image = Nothing
        Me.NoFocusButton7.Location = New System.Drawing.Point(403, 13)
        Me.NoFocusButton7.Name = "BtnIrADetalles"
        Me.NoFocusButton7.PressedAppearance = Appearance2
        Me.NoFocusButton7.Size = New System.Drawing.Size(140, 40)
        Me.NoFocusButton7.TabIndex = 98
        Me.NoFocusButton7.Text = "Detalles"
        Me.NoFocusButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton7.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.NoFocusButton7.Visible = False
        '
        'NoFocusButton6
        '
        Me.NoFocusButton6.Appearance = Appearance3
        Me.NoFocusButton6.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton6.ConHover = True
        Me.NoFocusButton6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton6.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton6.Image = Nothing
        Me.NoFocusButton6.Location = New System.Drawing.Point(403, 13)
        Me.NoFocusButton6.Name = "BtnIrADestMasivo"
        Me.NoFocusButton6.PressedAppearance = Appearance3
        Me.NoFocusButton6.Size = New System.Drawing.Size(140, 40)
        Me.NoFocusButton6.TabIndex = 97
        Me.NoFocusButton6.Text = "Destinatarios"
        Me.NoFocusButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton6.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.NoFocusButton6.Visible = False
        '
        'InfoLabel6
        '
        Me.InfoLabel6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel6.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.InfoLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLabel6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel6.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.InfoLabel6.Location = New System.Drawing.Point(204, 24)
        Me.InfoLabel6.Name = "LblEstado"
        Me.InfoLabel6.Size = New System.Drawing.Size(351, 22)
        Me.InfoLabel6.TabIndex = 53
        Me.InfoLabel6.Text = "Estado..."
        '
        'NoFocusButton2
        '
        Me.NoFocusButton2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.NoFocusButton2.Appearance = Appearance4
        Me.NoFocusButton2.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton2.ConHover = True
        Me.NoFocusButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.NoFocusButton2.Image = Nothing
        Me.NoFocusButton2.Location = New System.Drawing.Point(573, 13)
        Me.NoFocusButton2.Name = "BtnEnviar"
        Me.NoFocusButton2.PressedAppearance = Appearance4
        Me.NoFocusButton2.Size = New System.Drawing.Size(140, 40)
        Me.NoFocusButton2.TabIndex = 52
        Me.NoFocusButton2.Text = "Enviar"
        Me.NoFocusButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'NoFocusButton1
        '
        Me.NoFocusButton1.Appearance = Appearance5
        Me.NoFocusButton1.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton1.ConHover = True
        Me.NoFocusButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.NoFocusButton1.Image = Nothing
        Me.NoFocusButton1.Location = New System.Drawing.Point(55, 13)
        Me.NoFocusButton1.Name = "BtnSalir"
        Me.NoFocusButton1.PressedAppearance = Appearance5
        Me.NoFocusButton1.Size = New System.Drawing.Size(140, 40)
        Me.NoFocusButton1.TabIndex = 51
        Me.NoFocusButton1.Text = "Salir"
        Me.NoFocusButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TouchKeyboard)
        Me.Panel1.Location = New System.Drawing.Point(8, 273)
        Me.Panel1.Name = "PanelTeclado"
        Me.Panel1.Size = New System.Drawing.Size(718, 281)
        Me.Panel1.TabIndex = 37
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(8, 4)
        Me.TouchKeyboard.Name = "Teclado"
        Me.TouchKeyboard.Size = New System.Drawing.Size(700, 272)
        Me.TouchKeyboard.TabIndex = 36
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Me.SearchTextEditor
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Envío de SMS"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'SearchTextEditor
        '
        Me.SearchTextEditor.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.SearchTextEditor.Appearance = Appearance6
        Me.SearchTextEditor.AutoSize = False
        Me.SearchTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextEditor.Location = New System.Drawing.Point(6, 35)
        Me.SearchTextEditor.Multiline = True
        Me.SearchTextEditor.Name = "TxtMensaje"
        Me.SearchTextEditor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.SearchTextEditor.Size = New System.Drawing.Size(285, 153)
        Me.SearchTextEditor.SupportThemes = False
        Me.SearchTextEditor.TabIndex = 4
        Me.SearchTextEditor.Text = "Lorem ipsum dolor sit amet, consectetur adipiscing elit. Etiam sagittis lacinia mi nec congue. Vestibulum ut augue non velit feugiat feugiat."
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.InfoLabel5)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Fecha)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.DateEditor)
        Me.Panel2.Controls.Add(Me.CheckEditor)
        Me.Panel2.Controls.Add(Me.LblRemitente)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.InfoLabel4)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.NoFocusButton3)
        Me.Panel2.Controls.Add(Me.InfoLabel1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(321, 8)
        Me.Panel2.Name = "PanelDetalles"
        Me.Panel2.Size = New System.Drawing.Size(405, 256)
        Me.Panel2.TabIndex = 38
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.InfoLabel8)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.InfoLabel9)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.InfoLabel10)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.InfoLabel7)
        Me.Panel6.Location = New System.Drawing.Point(276, 74)
        Me.Panel6.Name = "PanelInfoDestMasivo"
        Me.Panel6.Size = New System.Drawing.Size(124, 85)
        Me.Panel6.TabIndex = 100
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 15)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "Total"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel8
        '
        Me.InfoLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel8.Location = New System.Drawing.Point(81, 57)
        Me.InfoLabel8.Name = "LblDetallesMsvTotal"
        Me.InfoLabel8.Size = New System.Drawing.Size(36, 15)
        Me.InfoLabel8.TabIndex = 70
        Me.InfoLabel8.Text = "8968"
        Me.InfoLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 15)
        Me.Label19.TabIndex = 69
        Me.Label19.Text = "Repetidos"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel9
        '
        Me.InfoLabel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel9.Location = New System.Drawing.Point(81, 35)
        Me.InfoLabel9.Name = "LblDetallesMsvRepes"
        Me.InfoLabel9.Size = New System.Drawing.Size(36, 15)
        Me.InfoLabel9.TabIndex = 68
        Me.InfoLabel9.Text = "8968"
        Me.InfoLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(2, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 15)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "Sin número"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel10
        '
        Me.InfoLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel10.Location = New System.Drawing.Point(81, 20)
        Me.InfoLabel10.Name = "LblDetallesMsvSinNum"
        Me.InfoLabel10.Size = New System.Drawing.Size(36, 15)
        Me.InfoLabel10.TabIndex = 66
        Me.InfoLabel10.Text = "8968"
        Me.InfoLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 15)
        Me.Label16.TabIndex = 65
        Me.Label16.Text = "Destinatarios"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel7
        '
        Me.InfoLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel7.Location = New System.Drawing.Point(81, 5)
        Me.InfoLabel7.Name = "LblDetallesMsvDestinatarios"
        Me.InfoLabel7.Size = New System.Drawing.Size(36, 15)
        Me.InfoLabel7.TabIndex = 64
        Me.InfoLabel7.Text = "8968"
        Me.InfoLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.NoFocusButton5)
        Me.Panel4.Controls.Add(Me.ResultsList)
        Me.Panel4.Controls.Add(Me.NoFocusButton4)
        Me.Panel4.Location = New System.Drawing.Point(276, 10)
        Me.Panel4.Name = "PanelInfoDestNormal"
        Me.Panel4.Size = New System.Drawing.Size(124, 166)
        Me.Panel4.TabIndex = 99
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 15)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Destinatarios"
        '
        'NoFocusButton5
        '
        Me.NoFocusButton5.Appearance = Appearance7
        Me.NoFocusButton5.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton5.ConHover = True
        Me.NoFocusButton5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton5.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton5.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton5.Image = Nothing
        Me.NoFocusButton5.Location = New System.Drawing.Point(11, 134)
        Me.NoFocusButton5.Name = "BtnDestinatarioQuitar"
        Me.NoFocusButton5.PressedAppearance = Appearance7
        Me.NoFocusButton5.Size = New System.Drawing.Size(100, 24)
        Me.NoFocusButton5.TabIndex = 98
        Me.NoFocusButton5.Text = "Eliminar"
        Me.NoFocusButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton5.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ResultsList
        '
        Me.ResultsList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ResultsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsList.FormattingEnabled = True
        Me.ResultsList.ItemHeight = 15
        Me.ResultsList.Location = New System.Drawing.Point(11, 25)
        Me.ResultsList.Name = "ListaDestiantarios"
        Me.ResultsList.Size = New System.Drawing.Size(100, 79)
        Me.ResultsList.TabIndex = 95
        '
        'NoFocusButton4
        '
        Me.NoFocusButton4.Appearance = Appearance8
        Me.NoFocusButton4.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton4.ConHover = True
        Me.NoFocusButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton4.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton4.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton4.Image = Nothing
        Me.NoFocusButton4.Location = New System.Drawing.Point(11, 107)
        Me.NoFocusButton4.Name = "BtnDestinatarioAnyadir"
        Me.NoFocusButton4.PressedAppearance = Appearance8
        Me.NoFocusButton4.Size = New System.Drawing.Size(100, 24)
        Me.NoFocusButton4.TabIndex = 96
        Me.NoFocusButton4.Text = "Añadir"
        Me.NoFocusButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton4.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InfoLabel5
        '
        Me.InfoLabel5.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel5.Location = New System.Drawing.Point(111, 196)
        Me.InfoLabel5.Name = "LblCoste"
        Me.InfoLabel5.Size = New System.Drawing.Size(57, 20)
        Me.InfoLabel5.TabIndex = 94
        Me.InfoLabel5.Text = "8888.88"
        Me.InfoLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(171, 199)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 15)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "créditos"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 199)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 15)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Coste del envío"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 15)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "Fecha"
        '
        'Fecha
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha.Appearance = Appearance9
        Me.Fecha.DataFilter = ZFiltroGridFecha1
        Me.Fecha.DateTime = New Date(2007, 10, 17, 0, 0, 0, 0)
        Me.Fecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(96, 105)
        Me.Fecha.MaskInput = "{date}"
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(85, 21)
        Me.Fecha.TabIndex = 90
        Me.Fecha.Value = New Date(2007, 10, 17, 0, 0, 0, 0)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 15)
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "Hora"
        '
        'DateEditor
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor.Appearance = Appearance10
        Me.DateEditor.DataFilter = ZFiltroGridFecha2
        Me.DateEditor.DateTime = New Date(2007, 10, 17, 0, 0, 0, 0)
        Me.DateEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.DateEditor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEditor.FormatString = ""
        Me.DateEditor.Location = New System.Drawing.Point(96, 132)
        Me.DateEditor.MaskInput = "{LOC}hh:mm"
        Me.DateEditor.Name = "Hora"
        Me.DateEditor.Size = New System.Drawing.Size(57, 21)
        Me.DateEditor.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.DateEditor.TabIndex = 88
        Me.DateEditor.Value = New Date(2007, 10, 17, 0, 0, 0, 0)
        '
        'CheckEditor
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.CheckEditor.Appearance = Appearance11
        Me.CheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.CheckEditor.BitAsociado = 0
        Me.CheckEditor.BloquearEdicion = False
        Me.CheckEditor.Location = New System.Drawing.Point(13, 79)
        Me.CheckEditor.Name = "CheckProgramar"
        Me.CheckEditor.Size = New System.Drawing.Size(214, 20)
        Me.CheckEditor.TabIndex = 65
        Me.CheckEditor.Text = "Recepción del SMS programada"
        '
        'LblRemitente
        '
        Me.LblRemitente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblRemitente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRemitente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRemitente.Location = New System.Drawing.Point(96, 10)
        Me.LblRemitente.Name = "LblRemitente"
        Me.LblRemitente.Size = New System.Drawing.Size(146, 20)
        Me.LblRemitente.TabIndex = 62
        Me.LblRemitente.Text = "TERMINAL2"
        Me.LblRemitente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 15)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Remitente"
        '
        'InfoLabel4
        '
        Me.InfoLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel4.Location = New System.Drawing.Point(96, 37)
        Me.InfoLabel4.Name = "LblAcuse"
        Me.InfoLabel4.Size = New System.Drawing.Size(174, 20)
        Me.InfoLabel4.TabIndex = 60
        Me.InfoLabel4.Text = "usuario@correo.example"
        Me.InfoLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "Acuse"
        '
        'NoFocusButton3
        '
        Me.NoFocusButton3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.NoFocusButton3.Appearance = Appearance12
        Me.NoFocusButton3.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton3.ConHover = True
        Me.NoFocusButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton3.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton3.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton3.Image = Nothing
        Me.NoFocusButton3.Location = New System.Drawing.Point(242, 223)
        Me.NoFocusButton3.Name = "BtnSaldo"
        Me.NoFocusButton3.PressedAppearance = Appearance12
        Me.NoFocusButton3.Size = New System.Drawing.Size(96, 26)
        Me.NoFocusButton3.TabIndex = 58
        Me.NoFocusButton3.Text = "Consultar"
        Me.NoFocusButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InfoLabel1
        '
        Me.InfoLabel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel1.Location = New System.Drawing.Point(111, 225)
        Me.InfoLabel1.Name = "LblSaldo"
        Me.InfoLabel1.Size = New System.Drawing.Size(57, 20)
        Me.InfoLabel1.TabIndex = 57
        Me.InfoLabel1.Text = "8888.88"
        Me.InfoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(171, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 15)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "créditos"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Saldo actual"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 15)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Caracteres restantes"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.EditorCheck)
        Me.Panel3.Controls.Add(Me.InfoLabel2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.InfoLabel3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.SearchTextEditor)
        Me.Panel3.Location = New System.Drawing.Point(8, 8)
        Me.Panel3.Name = "PanelTexto"
        Me.Panel3.Size = New System.Drawing.Size(300, 256)
        Me.Panel3.TabIndex = 39
        '
        'EditorCheck
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.EditorCheck.Appearance = Appearance13
        Me.EditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.EditorCheck.BitAsociado = 0
        Me.EditorCheck.BloquearEdicion = False
        Me.EditorCheck.Location = New System.Drawing.Point(6, 199)
        Me.EditorCheck.Name = "ChkGuardarTextoAlSalir"
        Me.EditorCheck.Size = New System.Drawing.Size(285, 20)
        Me.EditorCheck.TabIndex = 66
        Me.EditorCheck.Text = "Guardar texto al salir"
        '
        'InfoLabel2
        '
        Me.InfoLabel2.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel2.Location = New System.Drawing.Point(271, 226)
        Me.InfoLabel2.Name = "LblMensajes"
        Me.InfoLabel2.Size = New System.Drawing.Size(19, 19)
        Me.InfoLabel2.TabIndex = 55
        Me.InfoLabel2.Text = "8"
        Me.InfoLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(183, 228)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 15)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Mensajes"
        '
        'InfoLabel3
        '
        Me.InfoLabel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel3.Location = New System.Drawing.Point(141, 226)
        Me.InfoLabel3.Name = "LblCaracteresRestantes"
        Me.InfoLabel3.Size = New System.Drawing.Size(33, 19)
        Me.InfoLabel3.TabIndex = 53
        Me.InfoLabel3.Text = "188"
        Me.InfoLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Mensaje"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.InfoLabel11)
        Me.Panel5.Controls.Add(Me.ClickButton4)
        Me.Panel5.Controls.Add(Me.LabelFormat8)
        Me.Panel5.Controls.Add(Me.ClientGrid1)
        Me.Panel5.Controls.Add(Me.NoFocusButton8)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.ClickButton3)
        Me.Panel5.Controls.Add(Me.LabelFormat3)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.ClickButton2)
        Me.Panel5.Controls.Add(Me.LabelFormat2)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.ClickButton1)
        Me.Panel5.Controls.Add(Me.LabelFormat1)
        Me.Panel5.Location = New System.Drawing.Point(24, 308)
        Me.Panel5.Name = "PanelDestinatariosMasivo"
        Me.Panel5.Size = New System.Drawing.Size(405, 261)
        Me.Panel5.TabIndex = 100
        Me.Panel5.Visible = False
        '
        'InfoLabel11
        '
        Me.InfoLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel11.Location = New System.Drawing.Point(212, 36)
        Me.InfoLabel11.Name = "LabelFecha"
        Me.InfoLabel11.Size = New System.Drawing.Size(56, 15)
        Me.InfoLabel11.TabIndex = 112
        Me.InfoLabel11.Text = "Fecha"
        '
        'ClickButton4
        '
        Me.ClickButton4.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton4.CausesValidation = False
        Me.ClickButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton4.Location = New System.Drawing.Point(352, 32)
        Me.ClickButton4.Name = "BtnBuscarFecha"
        Me.ClickButton4.Size = New System.Drawing.Size(40, 21)
        Me.ClickButton4.TabIndex = 111
        Me.ClickButton4.TabStop = False
        Me.ClickButton4.Text = ". . ."
        Me.ClickButton4.UseVisualStyleBackColor = False
        '
        'LabelFormat8
        '
        Me.LabelFormat8.BackColor = System.Drawing.Color.White
        Me.LabelFormat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat8.Location = New System.Drawing.Point(274, 32)
        Me.LabelFormat8.Name = "LblFecha"
        Me.LabelFormat8.Size = New System.Drawing.Size(72, 21)
        Me.LabelFormat8.TabIndex = 110
        Me.LabelFormat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat8.Value = Nothing
        Me.LabelFormat8.VerFechaLimite = New Date(CType(0, Long))
        '
        'ClientGrid1
        '
        Me.ClientGrid1.ArribaAbajo = False
        Me.ClientGrid1.AsignarLayoutEdicion = False
        Me.ClientGrid1.AsignarLayoutLectura = False
        Me.ClientGrid1.BloquearEdicion = False
        Me.ClientGrid1.DataSource = Me.ClientBindingSource1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.ClientGrid1.DisplayLayout.Appearance = Appearance14
        UltraGridColumn1.Header.Caption = "Cód."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Nombre"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.Caption = "Tel. Móvil"
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 47
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 48
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 49
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.VisiblePosition = 50
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.VisiblePosition = 51
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.Header.VisiblePosition = 52
        UltraGridColumn53.Hidden = True
        UltraGridColumn54.Header.VisiblePosition = 53
        UltraGridColumn54.Hidden = True
        UltraGridColumn55.Header.VisiblePosition = 54
        UltraGridColumn55.Hidden = True
        UltraGridColumn56.Header.VisiblePosition = 55
        UltraGridColumn56.Hidden = True
        UltraGridColumn57.Header.VisiblePosition = 56
        UltraGridColumn57.Hidden = True
        UltraGridColumn58.Header.VisiblePosition = 57
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.Header.VisiblePosition = 58
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 59
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.Header.VisiblePosition = 60
        UltraGridColumn61.Hidden = True
        UltraGridColumn62.Header.VisiblePosition = 61
        UltraGridColumn62.Hidden = True
        UltraGridColumn63.Header.VisiblePosition = 62
        UltraGridColumn63.Hidden = True
        UltraGridColumn64.Header.VisiblePosition = 63
        UltraGridColumn64.Hidden = True
        UltraGridColumn65.Header.VisiblePosition = 64
        UltraGridColumn65.Hidden = True
        UltraGridColumn66.Header.VisiblePosition = 65
        UltraGridColumn66.Hidden = True
        UltraGridColumn67.Header.VisiblePosition = 66
        UltraGridColumn67.Hidden = True
        UltraGridColumn68.Header.VisiblePosition = 67
        UltraGridColumn68.Hidden = True
        UltraGridColumn69.Header.VisiblePosition = 68
        UltraGridColumn69.Hidden = True
        UltraGridColumn70.Header.VisiblePosition = 69
        UltraGridColumn70.Hidden = True
        UltraGridColumn71.Header.VisiblePosition = 70
        UltraGridColumn71.Hidden = True
        UltraGridColumn72.Header.VisiblePosition = 71
        UltraGridColumn72.Hidden = True
        UltraGridColumn73.Header.VisiblePosition = 72
        UltraGridColumn73.Hidden = True
        UltraGridColumn74.Header.VisiblePosition = 73
        UltraGridColumn74.Hidden = True
        UltraGridColumn75.Header.VisiblePosition = 74
        UltraGridColumn75.Hidden = True
        UltraGridColumn76.Header.VisiblePosition = 75
        UltraGridColumn76.Hidden = True
        UltraGridColumn77.Header.VisiblePosition = 76
        UltraGridColumn77.Hidden = True
        UltraGridColumn78.Header.VisiblePosition = 77
        UltraGridColumn78.Hidden = True
        UltraGridColumn79.Header.VisiblePosition = 78
        UltraGridColumn79.Hidden = True
        UltraGridColumn80.Header.VisiblePosition = 79
        UltraGridColumn80.Hidden = True
        UltraGridColumn81.Header.VisiblePosition = 80
        UltraGridColumn81.Hidden = True
        UltraGridColumn82.Header.VisiblePosition = 81
        UltraGridColumn82.Hidden = True
        UltraGridColumn83.Header.VisiblePosition = 82
        UltraGridColumn83.Hidden = True
        UltraGridColumn84.Header.VisiblePosition = 83
        UltraGridColumn84.Hidden = True
        UltraGridColumn85.Header.VisiblePosition = 84
        UltraGridColumn85.Hidden = True
        UltraGridColumn86.Header.VisiblePosition = 85
        UltraGridColumn86.Hidden = True
        UltraGridColumn87.Header.VisiblePosition = 86
        UltraGridColumn87.Hidden = True
        UltraGridColumn88.Header.VisiblePosition = 87
        UltraGridColumn88.Hidden = True
        UltraGridColumn89.Header.VisiblePosition = 88
        UltraGridColumn89.Hidden = True
        UltraGridColumn90.Header.VisiblePosition = 89
        UltraGridColumn90.Hidden = True
        UltraGridColumn91.Header.VisiblePosition = 90
        UltraGridColumn91.Hidden = True
        UltraGridColumn92.Header.VisiblePosition = 91
        UltraGridColumn92.Hidden = True
        UltraGridColumn93.Header.VisiblePosition = 92
        UltraGridColumn93.Hidden = True
        UltraGridColumn94.Header.VisiblePosition = 93
        UltraGridColumn94.Hidden = True
        UltraGridColumn95.Header.VisiblePosition = 94
        UltraGridColumn95.Hidden = True
        UltraGridColumn96.Header.VisiblePosition = 95
        UltraGridColumn96.Hidden = True
        UltraGridColumn97.Header.VisiblePosition = 96
        UltraGridColumn97.Hidden = True
        UltraGridColumn98.Header.VisiblePosition = 97
        UltraGridColumn98.Hidden = True
        UltraGridColumn99.Header.VisiblePosition = 98
        UltraGridColumn99.Hidden = True
        UltraGridColumn100.Header.VisiblePosition = 99
        UltraGridColumn100.Hidden = True
        UltraGridColumn101.Header.VisiblePosition = 100
        UltraGridColumn101.Hidden = True
        UltraGridColumn102.Header.VisiblePosition = 101
        UltraGridColumn102.Hidden = True
        UltraGridColumn103.Header.VisiblePosition = 102
        UltraGridColumn103.Hidden = True
        UltraGridColumn104.Header.VisiblePosition = 103
        UltraGridColumn104.Hidden = True
        UltraGridColumn105.Header.VisiblePosition = 104
        UltraGridColumn105.Hidden = True
        UltraGridColumn106.Header.VisiblePosition = 105
        UltraGridColumn106.Hidden = True
        UltraGridColumn107.Header.VisiblePosition = 106
        UltraGridColumn107.Hidden = True
        UltraGridColumn108.Header.VisiblePosition = 107
        UltraGridColumn108.Hidden = True
        UltraGridColumn109.Header.VisiblePosition = 108
        UltraGridColumn109.Hidden = True
        UltraGridColumn110.Header.VisiblePosition = 109
        UltraGridColumn110.Hidden = True
        UltraGridColumn111.Header.VisiblePosition = 110
        UltraGridColumn111.Hidden = True
        UltraGridColumn112.Header.VisiblePosition = 111
        UltraGridColumn112.Hidden = True
        UltraGridColumn113.Header.VisiblePosition = 112
        UltraGridColumn113.Hidden = True
        UltraGridColumn114.Header.VisiblePosition = 114
        UltraGridColumn114.Hidden = True
        UltraGridColumn115.Header.VisiblePosition = 113
        UltraGridColumn116.Header.VisiblePosition = 115
        UltraGridColumn117.Header.VisiblePosition = 116
        UltraGridColumn118.Header.VisiblePosition = 118
        UltraGridColumn119.Header.VisiblePosition = 120
        UltraGridColumn120.Header.VisiblePosition = 122
        UltraGridColumn121.Header.VisiblePosition = 124
        UltraGridColumn122.Header.VisiblePosition = 125
        UltraGridColumn123.Header.VisiblePosition = 126
        UltraGridColumn124.Header.VisiblePosition = 127
        UltraGridColumn125.Header.VisiblePosition = 128
        UltraGridColumn126.Header.VisiblePosition = 129
        UltraGridColumn127.Header.VisiblePosition = 130
        UltraGridColumn128.Header.VisiblePosition = 131
        UltraGridColumn129.Header.VisiblePosition = 132
        UltraGridColumn130.Header.VisiblePosition = 133
        UltraGridColumn131.Header.VisiblePosition = 134
        UltraGridColumn132.Header.VisiblePosition = 135
        UltraGridColumn133.Header.VisiblePosition = 136
        UltraGridColumn134.Header.VisiblePosition = 137
        UltraGridColumn135.Header.VisiblePosition = 138
        UltraGridColumn136.Header.VisiblePosition = 139
        UltraGridColumn137.Header.VisiblePosition = 140
        UltraGridColumn138.Header.VisiblePosition = 141
        UltraGridColumn139.Header.VisiblePosition = 142
        UltraGridColumn140.Header.VisiblePosition = 143
        UltraGridColumn141.Header.VisiblePosition = 144
        UltraGridColumn142.Header.VisiblePosition = 145
        UltraGridColumn143.Header.VisiblePosition = 146
        UltraGridColumn144.Header.VisiblePosition = 147
        UltraGridColumn145.Header.VisiblePosition = 148
        UltraGridColumn146.Header.VisiblePosition = 149
        UltraGridColumn147.Header.VisiblePosition = 150
        UltraGridColumn148.Header.VisiblePosition = 151
        UltraGridColumn149.Header.VisiblePosition = 153
        UltraGridColumn150.Header.VisiblePosition = 155
        UltraGridColumn151.Header.VisiblePosition = 157
        UltraGridColumn152.Header.VisiblePosition = 152
        UltraGridColumn153.Header.VisiblePosition = 154
        UltraGridColumn154.Header.VisiblePosition = 156
        UltraGridColumn155.Header.VisiblePosition = 158
        UltraGridColumn156.Header.VisiblePosition = 159
        UltraGridColumn157.Header.VisiblePosition = 161
        UltraGridColumn158.Header.VisiblePosition = 162
        UltraGridColumn159.Header.VisiblePosition = 163
        UltraGridColumn160.Header.VisiblePosition = 164
        UltraGridColumn161.Header.VisiblePosition = 166
        UltraGridColumn162.Header.VisiblePosition = 168
        UltraGridColumn163.Header.VisiblePosition = 170
        UltraGridColumn164.Header.VisiblePosition = 172
        UltraGridColumn165.Header.VisiblePosition = 165
        UltraGridColumn166.Header.VisiblePosition = 167
        UltraGridColumn167.Header.VisiblePosition = 169
        UltraGridColumn168.Header.VisiblePosition = 171
        UltraGridColumn169.Header.VisiblePosition = 173
        UltraGridColumn170.Header.VisiblePosition = 174
        UltraGridColumn171.Header.VisiblePosition = 175
        UltraGridColumn172.Header.VisiblePosition = 176
        UltraGridColumn173.Header.VisiblePosition = 177
        UltraGridColumn174.Header.VisiblePosition = 178
        UltraGridColumn175.Header.VisiblePosition = 179
        UltraGridColumn176.Header.VisiblePosition = 180
        UltraGridColumn177.Header.VisiblePosition = 181
        UltraGridColumn178.Header.VisiblePosition = 182
        UltraGridColumn179.Header.VisiblePosition = 183
        UltraGridColumn180.Header.VisiblePosition = 184
        UltraGridColumn181.Header.VisiblePosition = 185
        UltraGridColumn182.Header.VisiblePosition = 186
        UltraGridColumn183.Header.VisiblePosition = 187
        UltraGridColumn184.Header.VisiblePosition = 188
        UltraGridColumn185.Header.VisiblePosition = 189
        UltraGridColumn186.Header.VisiblePosition = 190
        UltraGridColumn187.Header.VisiblePosition = 191
        UltraGridColumn188.Header.VisiblePosition = 192
        UltraGridColumn189.Header.VisiblePosition = 193
        UltraGridColumn190.Header.VisiblePosition = 194
        UltraGridColumn191.Header.VisiblePosition = 195
        UltraGridColumn192.Header.VisiblePosition = 196
        UltraGridColumn193.Header.VisiblePosition = 197
        UltraGridColumn194.Header.VisiblePosition = 198
        UltraGridColumn195.Header.VisiblePosition = 199
        UltraGridColumn196.Header.VisiblePosition = 200
        UltraGridColumn197.Header.VisiblePosition = 201
        UltraGridColumn198.Header.VisiblePosition = 202
        UltraGridColumn199.Header.VisiblePosition = 117
        UltraGridColumn200.Header.VisiblePosition = 119
        UltraGridColumn201.Header.VisiblePosition = 121
        UltraGridColumn202.Header.VisiblePosition = 123
        UltraGridColumn203.Header.VisiblePosition = 160
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance15.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance15
        UltraGridColumn204.Header.VisiblePosition = 0
        UltraGridColumn205.Header.VisiblePosition = 1
        UltraGridColumn206.Header.VisiblePosition = 2
        UltraGridColumn207.Header.VisiblePosition = 3
        UltraGridColumn208.Header.VisiblePosition = 4
        UltraGridColumn209.Header.VisiblePosition = 5
        UltraGridColumn210.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210})
        UltraGridColumn211.Header.VisiblePosition = 0
        UltraGridColumn212.Header.VisiblePosition = 1
        UltraGridColumn213.Header.VisiblePosition = 2
        UltraGridColumn214.Header.VisiblePosition = 3
        UltraGridColumn215.Header.VisiblePosition = 4
        UltraGridColumn216.Header.VisiblePosition = 5
        UltraGridColumn217.Header.VisiblePosition = 6
        UltraGridColumn218.Header.VisiblePosition = 7
        UltraGridColumn219.Header.VisiblePosition = 8
        UltraGridColumn220.Header.VisiblePosition = 9
        UltraGridColumn221.Header.VisiblePosition = 10
        UltraGridColumn222.Header.VisiblePosition = 11
        UltraGridColumn223.Header.VisiblePosition = 12
        UltraGridColumn224.Header.VisiblePosition = 13
        UltraGridColumn225.Header.VisiblePosition = 14
        UltraGridColumn226.Header.VisiblePosition = 15
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226})
        UltraGridColumn227.Header.VisiblePosition = 0
        UltraGridColumn228.Header.VisiblePosition = 1
        UltraGridColumn229.Header.VisiblePosition = 2
        UltraGridColumn230.Header.VisiblePosition = 3
        UltraGridColumn231.Header.VisiblePosition = 4
        UltraGridColumn232.Header.VisiblePosition = 5
        UltraGridColumn233.Header.VisiblePosition = 6
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233})
        UltraGridColumn234.Header.VisiblePosition = 0
        UltraGridColumn235.Header.VisiblePosition = 1
        UltraGridColumn236.Header.VisiblePosition = 2
        UltraGridColumn237.Header.VisiblePosition = 3
        UltraGridColumn238.Header.VisiblePosition = 4
        UltraGridColumn239.Header.VisiblePosition = 5
        UltraGridColumn240.Header.VisiblePosition = 6
        UltraGridColumn241.Header.VisiblePosition = 7
        UltraGridColumn242.Header.VisiblePosition = 8
        UltraGridColumn243.Header.VisiblePosition = 9
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243})
        UltraGridColumn244.Header.VisiblePosition = 0
        UltraGridColumn245.Header.VisiblePosition = 1
        UltraGridColumn246.Header.VisiblePosition = 2
        UltraGridColumn247.Header.VisiblePosition = 3
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247})
        Me.ClientGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClientGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ClientGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ClientGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ClientGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.ClientGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ClientGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClientGrid1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ClientGrid1.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.ClientGrid1.DisplayLayout.InterBandSpacing = 0
        Me.ClientGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.ClientGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Me.ClientGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ClientGrid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClientGrid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClientGrid1.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ClientGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClientGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClientGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ClientGrid1.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance16.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.FontData.BoldAsString = "False"
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ClientGrid1.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.ClientGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance17.BackColor = System.Drawing.Color.FromArgb(255, 255, 148)
        Appearance17.FontData.Name = "Arial"
        Appearance17.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ClientGrid1.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.FontData.Name = "Arial"
        Appearance18.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ClientGrid1.DisplayLayout.Override.RowAppearance = Appearance18
        Me.ClientGrid1.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.ClientGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClientGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.ClientGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ClientGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ClientGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ClientGrid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ClientGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ClientGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientGrid1.Location = New System.Drawing.Point(8, 90)
        Me.ClientGrid1.Name = "GridClientes"
        Me.ClientGrid1.Size = New System.Drawing.Size(387, 160)
        Me.ClientGrid1.TabIndex = 109
        '
        'ClientBindingSource1
        '
        Me.ClientBindingSource1.DataMember = "Clientes"
        Me.ClientBindingSource1.DataSource = Me.ClientsDataSet
        '
        'ClientsDataSet
        '
        Me.ClientsDataSet.DataSetName = "DsClientes"
        Me.ClientsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NoFocusButton8
        '
        Me.NoFocusButton8.Appearance = Appearance19
        Me.NoFocusButton8.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton8.ConHover = True
        Me.NoFocusButton8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton8.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton8.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton8.Image = Nothing
        Me.NoFocusButton8.Location = New System.Drawing.Point(292, 61)
        Me.NoFocusButton8.Name = "BtnCargarClientes"
        Me.NoFocusButton8.PressedAppearance = Appearance19
        Me.NoFocusButton8.Size = New System.Drawing.Size(100, 25)
        Me.NoFocusButton8.TabIndex = 109
        Me.NoFocusButton8.Text = "Cargar"
        Me.NoFocusButton8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton8.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(212, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 15)
        Me.Label15.TabIndex = 108
        Me.Label15.Text = "Tipo de cliente"
        '
        'ClickButton3
        '
        Me.ClickButton3.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton3.CausesValidation = False
        Me.ClickButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton3.Location = New System.Drawing.Point(352, 8)
        Me.ClickButton3.Name = "BtnBuscarTipoCli"
        Me.ClickButton3.Size = New System.Drawing.Size(40, 21)
        Me.ClickButton3.TabIndex = 107
        Me.ClickButton3.TabStop = False
        Me.ClickButton3.Text = ". . ."
        Me.ClickButton3.UseVisualStyleBackColor = False
        '
        'LabelFormat3
        '
        Me.LabelFormat3.BackColor = System.Drawing.Color.White
        Me.LabelFormat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat3.Location = New System.Drawing.Point(309, 8)
        Me.LabelFormat3.Name = "TipoCliente"
        Me.LabelFormat3.Size = New System.Drawing.Size(37, 21)
        Me.LabelFormat3.TabIndex = 106
        Me.LabelFormat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat3.Value = Nothing
        Me.LabelFormat3.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 15)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Cliente final"
        '
        'ClickButton2
        '
        Me.ClickButton2.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton2.CausesValidation = False
        Me.ClickButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton2.Location = New System.Drawing.Point(153, 34)
        Me.ClickButton2.Name = "BtnBuscarCliFin"
        Me.ClickButton2.Size = New System.Drawing.Size(40, 21)
        Me.ClickButton2.TabIndex = 104
        Me.ClickButton2.TabStop = False
        Me.ClickButton2.Text = ". . ."
        Me.ClickButton2.UseVisualStyleBackColor = False
        '
        'LabelFormat2
        '
        Me.LabelFormat2.BackColor = System.Drawing.Color.White
        Me.LabelFormat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat2.Location = New System.Drawing.Point(97, 34)
        Me.LabelFormat2.Name = "ClienteFin"
        Me.LabelFormat2.Size = New System.Drawing.Size(52, 21)
        Me.LabelFormat2.TabIndex = 103
        Me.LabelFormat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat2.Value = Nothing
        Me.LabelFormat2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 15)
        Me.Label12.TabIndex = 102
        Me.Label12.Text = "Cliente inicial"
        '
        'ClickButton1
        '
        Me.ClickButton1.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton1.CausesValidation = False
        Me.ClickButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton1.Location = New System.Drawing.Point(153, 8)
        Me.ClickButton1.Name = "BtnBuscarCliIni"
        Me.ClickButton1.Size = New System.Drawing.Size(40, 21)
        Me.ClickButton1.TabIndex = 101
        Me.ClickButton1.TabStop = False
        Me.ClickButton1.Text = ". . ."
        Me.ClickButton1.UseVisualStyleBackColor = False
        '
        'LabelFormat1
        '
        Me.LabelFormat1.BackColor = System.Drawing.Color.White
        Me.LabelFormat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat1.Location = New System.Drawing.Point(97, 8)
        Me.LabelFormat1.Name = "ClienteIni"
        Me.LabelFormat1.Size = New System.Drawing.Size(52, 21)
        Me.LabelFormat1.TabIndex = 100
        Me.LabelFormat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat1.Value = Nothing
        Me.LabelFormat1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.ClientGrid2)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.NoFocusButton12)
        Me.Panel7.Controls.Add(Me.LabelFormat6)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.NoFocusButton13)
        Me.Panel7.Controls.Add(Me.LabelFormat7)
        Me.Panel7.Controls.Add(Me.NoFocusButton9)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.NoFocusButton10)
        Me.Panel7.Controls.Add(Me.LabelFormat4)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.NoFocusButton11)
        Me.Panel7.Controls.Add(Me.LabelFormat5)
        Me.Panel7.Location = New System.Drawing.Point(104, 304)
        Me.Panel7.Name = "PanelDestinatariosMasivoSD"
        Me.Panel7.Size = New System.Drawing.Size(405, 261)
        Me.Panel7.TabIndex = 101
        '
        'ClientGrid2
        '
        Me.ClientGrid2.ArribaAbajo = False
        Me.ClientGrid2.AsignarLayoutEdicion = False
        Me.ClientGrid2.AsignarLayoutLectura = False
        Me.ClientGrid2.BloquearEdicion = False
        Me.ClientGrid2.DataSource = Me.ClientBindingSource2
        Appearance20.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.ClientGrid2.DisplayLayout.Appearance = Appearance20
        UltraGridColumn248.Header.Caption = "Cód."
        UltraGridColumn248.Header.VisiblePosition = 0
        UltraGridColumn249.Header.VisiblePosition = 1
        UltraGridColumn250.Header.VisiblePosition = 2
        UltraGridColumn250.Hidden = True
        UltraGridColumn251.Header.VisiblePosition = 3
        UltraGridColumn251.Hidden = True
        UltraGridColumn252.Header.VisiblePosition = 4
        UltraGridColumn252.Hidden = True
        UltraGridColumn253.Header.VisiblePosition = 5
        UltraGridColumn253.Hidden = True
        UltraGridColumn254.Header.VisiblePosition = 6
        UltraGridColumn254.Hidden = True
        UltraGridColumn255.Header.VisiblePosition = 23
        UltraGridColumn255.Hidden = True
        UltraGridColumn256.Header.VisiblePosition = 24
        UltraGridColumn256.Hidden = True
        UltraGridColumn257.Header.VisiblePosition = 8
        UltraGridColumn257.Hidden = True
        UltraGridColumn258.Header.VisiblePosition = 10
        UltraGridColumn258.Hidden = True
        UltraGridColumn259.Header.VisiblePosition = 7
        UltraGridColumn259.Hidden = True
        UltraGridColumn260.Header.Caption = "Tel. Móvil"
        UltraGridColumn260.Header.VisiblePosition = 9
        UltraGridColumn261.Header.VisiblePosition = 11
        UltraGridColumn261.Hidden = True
        UltraGridColumn262.Header.VisiblePosition = 12
        UltraGridColumn262.Hidden = True
        UltraGridColumn263.Header.VisiblePosition = 13
        UltraGridColumn263.Hidden = True
        UltraGridColumn264.Header.VisiblePosition = 14
        UltraGridColumn264.Hidden = True
        UltraGridColumn265.Header.VisiblePosition = 15
        UltraGridColumn265.Hidden = True
        UltraGridColumn266.Header.VisiblePosition = 16
        UltraGridColumn266.Hidden = True
        UltraGridColumn267.Header.VisiblePosition = 17
        UltraGridColumn267.Hidden = True
        UltraGridColumn268.Header.VisiblePosition = 18
        UltraGridColumn268.Hidden = True
        UltraGridColumn269.Header.VisiblePosition = 19
        UltraGridColumn269.Hidden = True
        UltraGridColumn270.Header.VisiblePosition = 20
        UltraGridColumn270.Hidden = True
        UltraGridColumn271.Header.VisiblePosition = 21
        UltraGridColumn271.Hidden = True
        UltraGridColumn272.Header.VisiblePosition = 22
        UltraGridColumn272.Hidden = True
        UltraGridColumn273.Header.VisiblePosition = 25
        UltraGridColumn273.Hidden = True
        UltraGridColumn274.Header.VisiblePosition = 26
        UltraGridColumn275.Header.VisiblePosition = 27
        UltraGridColumn276.Header.VisiblePosition = 28
        UltraGridColumn277.Header.VisiblePosition = 29
        UltraGridColumn278.Header.VisiblePosition = 30
        UltraGridColumn279.Header.VisiblePosition = 31
        UltraGridColumn280.Header.VisiblePosition = 32
        UltraGridColumn281.Header.VisiblePosition = 33
        UltraGridColumn282.Header.VisiblePosition = 34
        UltraGridColumn283.Header.VisiblePosition = 35
        UltraGridColumn284.Header.VisiblePosition = 36
        UltraGridColumn285.Header.VisiblePosition = 37
        UltraGridColumn286.Header.VisiblePosition = 38
        UltraGridColumn287.Header.VisiblePosition = 39
        UltraGridColumn288.Header.VisiblePosition = 40
        UltraGridColumn289.Header.VisiblePosition = 41
        UltraGridColumn290.Header.VisiblePosition = 42
        UltraGridColumn291.Header.VisiblePosition = 43
        UltraGridColumn292.Header.VisiblePosition = 44
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291, UltraGridColumn292})
        UltraGridBand7.Indentation = 0
        UltraGridBand7.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance21.FontData.BoldAsString = "True"
        UltraGridBand7.Override.RowAppearance = Appearance21
        Me.ClientGrid2.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.ClientGrid2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClientGrid2.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ClientGrid2.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.ClientGrid2.DisplayLayout.InterBandSpacing = 0
        Me.ClientGrid2.DisplayLayout.MaxColScrollRegions = 1
        Me.ClientGrid2.DisplayLayout.MaxRowScrollRegions = 1
        Me.ClientGrid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ClientGrid2.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClientGrid2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClientGrid2.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ClientGrid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClientGrid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClientGrid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ClientGrid2.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.FontData.BoldAsString = "False"
        Appearance22.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ClientGrid2.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.ClientGrid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance23.BackColor = System.Drawing.Color.FromArgb(255, 255, 148)
        Appearance23.FontData.Name = "Arial"
        Appearance23.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ClientGrid2.DisplayLayout.Override.RowAlternateAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.FontData.Name = "Arial"
        Appearance24.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ClientGrid2.DisplayLayout.Override.RowAppearance = Appearance24
        Me.ClientGrid2.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.ClientGrid2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClientGrid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.ClientGrid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ClientGrid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ClientGrid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ClientGrid2.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ClientGrid2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ClientGrid2.Location = New System.Drawing.Point(8, 90)
        Me.ClientGrid2.Name = "GridClientesSD"
        Me.ClientGrid2.Size = New System.Drawing.Size(387, 160)
        Me.ClientGrid2.TabIndex = 122
        '
        'ClientBindingSource2
        '
        Me.ClientBindingSource2.DataMember = "Tpv_ClientesSD"
        Me.ClientBindingSource2.DataSource = Me.ClientsSdoDataSet
        '
        'ClientsSdoDataSet
        '
        Me.ClientsSdoDataSet.DataSetName = "DsClientesSDO"
        Me.ClientsSdoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(225, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 15)
        Me.Label22.TabIndex = 122
        Me.Label22.Text = "Zona final"
        '
        'NoFocusButton12
        '
        Me.NoFocusButton12.Appearance = Appearance25
        Me.NoFocusButton12.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton12.ConHover = True
        Me.NoFocusButton12.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton12.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton12.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton12.Image = Nothing
        Me.NoFocusButton12.Location = New System.Drawing.Point(352, 35)
        Me.NoFocusButton12.Name = "BtnBuscarZonaSDFin"
        Me.NoFocusButton12.PressedAppearance = Appearance25
        Me.NoFocusButton12.Size = New System.Drawing.Size(40, 21)
        Me.NoFocusButton12.TabIndex = 121
        Me.NoFocusButton12.Text = ". . ."
        Me.NoFocusButton12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton12.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelFormat6
        '
        Me.LabelFormat6.BackColor = System.Drawing.Color.White
        Me.LabelFormat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat6.Location = New System.Drawing.Point(315, 35)
        Me.LabelFormat6.Name = "ZonaSDFin"
        Me.LabelFormat6.Size = New System.Drawing.Size(31, 21)
        Me.LabelFormat6.TabIndex = 120
        Me.LabelFormat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat6.Value = Nothing
        Me.LabelFormat6.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(225, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 15)
        Me.Label23.TabIndex = 119
        Me.Label23.Text = "Zona inicial"
        '
        'NoFocusButton13
        '
        Me.NoFocusButton13.Appearance = Appearance26
        Me.NoFocusButton13.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton13.ConHover = True
        Me.NoFocusButton13.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton13.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton13.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton13.Image = Nothing
        Me.NoFocusButton13.Location = New System.Drawing.Point(352, 9)
        Me.NoFocusButton13.Name = "BtnBuscarZonaSDIni"
        Me.NoFocusButton13.PressedAppearance = Appearance26
        Me.NoFocusButton13.Size = New System.Drawing.Size(40, 21)
        Me.NoFocusButton13.TabIndex = 118
        Me.NoFocusButton13.Text = ". . ."
        Me.NoFocusButton13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton13.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelFormat7
        '
        Me.LabelFormat7.BackColor = System.Drawing.Color.White
        Me.LabelFormat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat7.Location = New System.Drawing.Point(315, 9)
        Me.LabelFormat7.Name = "ZonaSDIni"
        Me.LabelFormat7.Size = New System.Drawing.Size(31, 21)
        Me.LabelFormat7.TabIndex = 117
        Me.LabelFormat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat7.Value = Nothing
        Me.LabelFormat7.VerFechaLimite = New Date(CType(0, Long))
        '
        'NoFocusButton9
        '
        Me.NoFocusButton9.Appearance = Appearance27
        Me.NoFocusButton9.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton9.ConHover = True
        Me.NoFocusButton9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton9.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton9.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton9.Image = Nothing
        Me.NoFocusButton9.Location = New System.Drawing.Point(292, 61)
        Me.NoFocusButton9.Name = "BtnCargarClientesSD"
        Me.NoFocusButton9.PressedAppearance = Appearance27
        Me.NoFocusButton9.Size = New System.Drawing.Size(100, 25)
        Me.NoFocusButton9.TabIndex = 116
        Me.NoFocusButton9.Text = "Cargar"
        Me.NoFocusButton9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton9.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(11, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 15)
        Me.Label18.TabIndex = 115
        Me.Label18.Text = "Cliente final"
        '
        'NoFocusButton10
        '
        Me.NoFocusButton10.Appearance = Appearance28
        Me.NoFocusButton10.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton10.ConHover = True
        Me.NoFocusButton10.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton10.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton10.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton10.Image = Nothing
        Me.NoFocusButton10.Location = New System.Drawing.Point(158, 34)
        Me.NoFocusButton10.Name = "BtnBuscarCliSDFin"
        Me.NoFocusButton10.PressedAppearance = Appearance28
        Me.NoFocusButton10.Size = New System.Drawing.Size(40, 21)
        Me.NoFocusButton10.TabIndex = 114
        Me.NoFocusButton10.Text = ". . ."
        Me.NoFocusButton10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton10.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelFormat4
        '
        Me.LabelFormat4.BackColor = System.Drawing.Color.White
        Me.LabelFormat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat4.Location = New System.Drawing.Point(100, 34)
        Me.LabelFormat4.Name = "ClienteSDFin"
        Me.LabelFormat4.Size = New System.Drawing.Size(52, 21)
        Me.LabelFormat4.TabIndex = 113
        Me.LabelFormat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat4.Value = Nothing
        Me.LabelFormat4.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(11, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 15)
        Me.Label20.TabIndex = 112
        Me.Label20.Text = "Cliente inicial"
        '
        'NoFocusButton11
        '
        Me.NoFocusButton11.Appearance = Appearance29
        Me.NoFocusButton11.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton11.ConHover = True
        Me.NoFocusButton11.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton11.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton11.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton11.Image = Nothing
        Me.NoFocusButton11.Location = New System.Drawing.Point(158, 8)
        Me.NoFocusButton11.Name = "BtnBuscarCliSDIni"
        Me.NoFocusButton11.PressedAppearance = Appearance29
        Me.NoFocusButton11.Size = New System.Drawing.Size(40, 21)
        Me.NoFocusButton11.TabIndex = 111
        Me.NoFocusButton11.Text = ". . ."
        Me.NoFocusButton11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton11.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelFormat5
        '
        Me.LabelFormat5.BackColor = System.Drawing.Color.White
        Me.LabelFormat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat5.Location = New System.Drawing.Point(100, 8)
        Me.LabelFormat5.Name = "ClienteSDIni"
        Me.LabelFormat5.Size = New System.Drawing.Size(52, 21)
        Me.LabelFormat5.TabIndex = 110
        Me.LabelFormat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat5.Value = Nothing
        Me.LabelFormat5.VerFechaLimite = New Date(CType(0, Long))
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.NoFocusButton15)
        Me.Panel8.Controls.Add(Me.InfoLabel12)
        Me.Panel8.Controls.Add(Me.InfoLabel13)
        Me.Panel8.Controls.Add(Me.InfoLabel14)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.InfoLabel15)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.InfoLabel16)
        Me.Panel8.Controls.Add(Me.InfoLabel17)
        Me.Panel8.Controls.Add(Me.InfoLabel18)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Location = New System.Drawing.Point(204, 300)
        Me.Panel8.Name = "PanelCitaPel"
        Me.Panel8.Size = New System.Drawing.Size(405, 261)
        Me.Panel8.TabIndex = 123
        '
        'NoFocusButton15
        '
        Me.NoFocusButton15.Appearance = Appearance30
        Me.NoFocusButton15.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton15.ConHover = True
        Me.NoFocusButton15.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton15.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NoFocusButton15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton15.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoFocusButton15.Image = Nothing
        Me.NoFocusButton15.Location = New System.Drawing.Point(257, 174)
        Me.NoFocusButton15.Name = "BtnCambiarTelfCita"
        Me.NoFocusButton15.PressedAppearance = Appearance30
        Me.NoFocusButton15.Size = New System.Drawing.Size(120, 30)
        Me.NoFocusButton15.TabIndex = 130
        Me.NoFocusButton15.Text = "Modificar"
        Me.NoFocusButton15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton15.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InfoLabel12
        '
        Me.InfoLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel12.Location = New System.Drawing.Point(105, 175)
        Me.InfoLabel12.Name = "LblCitaTelefono"
        Me.InfoLabel12.Size = New System.Drawing.Size(146, 20)
        Me.InfoLabel12.TabIndex = 128
        Me.InfoLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel13
        '
        Me.InfoLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel13.Location = New System.Drawing.Point(18, 179)
        Me.InfoLabel13.Name = "Label32"
        Me.InfoLabel13.Size = New System.Drawing.Size(84, 15)
        Me.InfoLabel13.TabIndex = 127
        Me.InfoLabel13.Text = "Teléfono"
        '
        'InfoLabel14
        '
        Me.InfoLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel14.Location = New System.Drawing.Point(105, 145)
        Me.InfoLabel14.Name = "LblCitaCliente"
        Me.InfoLabel14.Size = New System.Drawing.Size(283, 20)
        Me.InfoLabel14.TabIndex = 126
        Me.InfoLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(18, 149)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 15)
        Me.Label30.TabIndex = 125
        Me.Label30.Text = "Cliente"
        '
        'InfoLabel15
        '
        Me.InfoLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel15.Location = New System.Drawing.Point(105, 115)
        Me.InfoLabel15.Name = "LblCitaFecha"
        Me.InfoLabel15.Size = New System.Drawing.Size(86, 20)
        Me.InfoLabel15.TabIndex = 124
        Me.InfoLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(18, 119)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 15)
        Me.Label28.TabIndex = 123
        Me.Label28.Text = "Fecha"
        '
        'InfoLabel16
        '
        Me.InfoLabel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel16.Location = New System.Drawing.Point(105, 85)
        Me.InfoLabel16.Name = "LblCitaServicioEmpleado"
        Me.InfoLabel16.Size = New System.Drawing.Size(146, 20)
        Me.InfoLabel16.TabIndex = 122
        Me.InfoLabel16.Text = "Cabina 1 solarium"
        Me.InfoLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel17
        '
        Me.InfoLabel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel17.Location = New System.Drawing.Point(105, 55)
        Me.InfoLabel17.Name = "LblCitaHorario"
        Me.InfoLabel17.Size = New System.Drawing.Size(86, 20)
        Me.InfoLabel17.TabIndex = 121
        Me.InfoLabel17.Text = "10.30"
        Me.InfoLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabel18
        '
        Me.InfoLabel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel18.Location = New System.Drawing.Point(105, 25)
        Me.InfoLabel18.Name = "LblCitaPlanning"
        Me.InfoLabel18.Size = New System.Drawing.Size(146, 20)
        Me.InfoLabel18.TabIndex = 120
        Me.InfoLabel18.Text = "Solarium"
        Me.InfoLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(18, 89)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 15)
        Me.Label25.TabIndex = 119
        Me.Label25.Text = "Servicio"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(18, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(83, 15)
        Me.Label26.TabIndex = 115
        Me.Label26.Text = "Horario"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(18, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(83, 15)
        Me.Label27.TabIndex = 112
        Me.Label27.Text = "Planning"
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.ResultsGrid)
        Me.GridPanel.Location = New System.Drawing.Point(163, 281)
        Me.GridPanel.Name = "PanelCitasPel"
        Me.GridPanel.Size = New System.Drawing.Size(405, 261)
        Me.GridPanel.TabIndex = 124
        '
        'ResultsGrid
        '
        Me.ResultsGrid.ArribaAbajo = False
        Me.ResultsGrid.AsignarLayoutEdicion = False
        Me.ResultsGrid.AsignarLayoutLectura = False
        Me.ResultsGrid.BloquearEdicion = False
        Me.ResultsGrid.DataSource = Me.GridBindingSource
        Appearance31.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.ResultsGrid.DisplayLayout.Appearance = Appearance31
        UltraGridColumn293.Header.VisiblePosition = 0
        UltraGridColumn293.Hidden = True
        UltraGridColumn294.Header.VisiblePosition = 3
        UltraGridColumn295.Header.VisiblePosition = 7
        UltraGridColumn295.Hidden = True
        UltraGridColumn296.Header.VisiblePosition = 8
        UltraGridColumn296.Hidden = True
        UltraGridColumn297.Header.Caption = "Planning"
        UltraGridColumn297.Header.VisiblePosition = 6
        UltraGridColumn298.Header.VisiblePosition = 9
        UltraGridColumn298.Hidden = True
        UltraGridColumn299.Header.VisiblePosition = 10
        UltraGridColumn299.Hidden = True
        UltraGridColumn300.Header.VisiblePosition = 11
        UltraGridColumn300.Hidden = True
        UltraGridColumn301.Header.Caption = "Cliente"
        UltraGridColumn301.Header.VisiblePosition = 1
        UltraGridColumn302.Header.VisiblePosition = 13
        UltraGridColumn302.Hidden = True
        UltraGridColumn303.Header.Caption = "Hora"
        UltraGridColumn303.Header.VisiblePosition = 4
        UltraGridColumn304.Header.Caption = "Servicio"
        UltraGridColumn304.Header.VisiblePosition = 5
        UltraGridColumn305.Header.VisiblePosition = 14
        UltraGridColumn305.Hidden = True
        UltraGridColumn306.Header.VisiblePosition = 12
        UltraGridColumn306.Hidden = True
        UltraGridColumn307.Header.Caption = "Tel. Móvil"
        UltraGridColumn307.Header.VisiblePosition = 2
        UltraGridColumn308.Header.VisiblePosition = 15
        UltraGridColumn308.Hidden = True
        UltraGridColumn309.Header.VisiblePosition = 16
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn293, UltraGridColumn294, UltraGridColumn295, UltraGridColumn296, UltraGridColumn297, UltraGridColumn298, UltraGridColumn299, UltraGridColumn300, UltraGridColumn301, UltraGridColumn302, UltraGridColumn303, UltraGridColumn304, UltraGridColumn305, UltraGridColumn306, UltraGridColumn307, UltraGridColumn308, UltraGridColumn309})
        UltraGridBand8.Indentation = 0
        UltraGridBand8.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance32.FontData.BoldAsString = "True"
        UltraGridBand8.Override.RowAppearance = Appearance32
        UltraGridColumn310.Header.VisiblePosition = 0
        UltraGridColumn311.Header.VisiblePosition = 1
        UltraGridColumn312.Header.VisiblePosition = 2
        UltraGridColumn313.Header.VisiblePosition = 3
        UltraGridColumn314.Header.VisiblePosition = 4
        UltraGridColumn315.Header.VisiblePosition = 5
        UltraGridColumn316.Header.VisiblePosition = 6
        UltraGridColumn317.Header.VisiblePosition = 7
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn310, UltraGridColumn311, UltraGridColumn312, UltraGridColumn313, UltraGridColumn314, UltraGridColumn315, UltraGridColumn316, UltraGridColumn317})
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.ResultsGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ResultsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ResultsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.ResultsGrid.DisplayLayout.InterBandSpacing = 0
        Me.ResultsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ResultsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ResultsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ResultsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ResultsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ResultsGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ResultsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ResultsGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance33.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.FontData.BoldAsString = "False"
        Appearance33.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance33.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ResultsGrid.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.ResultsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance34.BackColor = System.Drawing.Color.FromArgb(255, 255, 148)
        Appearance34.FontData.Name = "Arial"
        Appearance34.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ResultsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance35.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance35.FontData.Name = "Arial"
        Appearance35.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ResultsGrid.DisplayLayout.Override.RowAppearance = Appearance35
        Me.ResultsGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.ResultsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultsGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.ResultsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ResultsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ResultsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ResultsGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ResultsGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ResultsGrid.Location = New System.Drawing.Point(8, 7)
        Me.ResultsGrid.Name = "GridCitasPel"
        Me.ResultsGrid.Size = New System.Drawing.Size(387, 243)
        Me.ResultsGrid.TabIndex = 122
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "PlanningCitas"
        Me.GridBindingSource.DataSource = Me.PlanningDataSet
        '
        'PlanningDataSet
        '
        Me.PlanningDataSet.DataSetName = "DsPlanning"
        Me.PlanningDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientSearchForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(735, 634)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(732, 611)
        Me.Name = "FormSMSEnvio"
        Me.ShowInTaskbar = False
        Me.Text = "ENVÍO DE SMS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.SearchTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.ClientGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.ClientGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsSdoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
