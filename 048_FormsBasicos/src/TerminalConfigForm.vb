Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Partial Public Class TerminalConfigForm
    Inherits zFormBase

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Every control here is declared WithEvents, so handlers can attach to it with a Handles
    ''' clause. Assigning a different instance to one of these fields moves those handlers to the
    ''' new control, and setting a field to Nothing detaches them. Friend access lets any code in
    ''' the same assembly reach these fields, so renaming one affects more than this class.
    ''' </summary>
    Friend WithEvents bsDatos1 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos2 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos3 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos4 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos5 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos6 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos7 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos8 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos9 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos10 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos11 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos12 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos13 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos14 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos15 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos16 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos17 As System.Windows.Forms.BindingSource
    Friend WithEvents btnBuscar1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents txtCodigo1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents lblAsociado1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents btnBuscar2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents txtCodigo2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents lblAsociado2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents btnMto1 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnMto2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnMto3 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnBuscar3 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents lblAsociado3 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents btnMto4 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnBuscar4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents lblAsociado4 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents btnMto5 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnBuscar5 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbCajon As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblImpresora_Display As System.Windows.Forms.Label
    Friend WithEvents Impresora_Display As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblImpresora_Informes As System.Windows.Forms.Label
    Friend WithEvents Impresora_Informes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblImpresora_Cajon As System.Windows.Forms.Label
    Friend WithEvents Impresora_Cajon As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents bsDatos18 As System.Windows.Forms.BindingSource
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnClick1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents btnClick2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents bsDatos19 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos20 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos21 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos22 As System.Windows.Forms.BindingSource
    Friend WithEvents gbGrupo1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClick3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents btnMto6 As CapaUtil.TellaNoBotonMto
    Friend WithEvents lblTexto1 As System.Windows.Forms.Label
    Friend WithEvents btnBuscarSerieRectificativa As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents txtSerieRectificativa As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblSerieRectificativa As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents btnMto7 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnBuscar6 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents lblAsociado5 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Impresora_Fra_RectificativasLabel As System.Windows.Forms.Label
    Friend WithEvents Impresora_Fra_Rectificativas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents gbGrupo2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBuscar7 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents lblAsociado6 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents btnMto8 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnBuscar8 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents lblAsociado7 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblMaxiPantalla_Defecto As System.Windows.Forms.Label
    Friend WithEvents MaxiPantalla_Defecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblCamarero_Defecto As System.Windows.Forms.Label
    Friend WithEvents Camarero_Defecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescuento As System.Windows.Forms.Label
    Friend WithEvents Descuento As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents No_Cerrar_Dias_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Dia_Si_Mesa_Con_Saldo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Con_Dto_Linea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Turno_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Imprimir_Ticket As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Turno_Si_Mesa_Con_Saldo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Entrada_Deposito As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Cantidad_Sola As CapaUtil.TellaNoEditorOption
    Friend WithEvents Control_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Permitir_Cambio_Empleado_Por_Operacion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Recuperar_Empleado_Ultima_Linea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents gbGrupo3 As System.Windows.Forms.GroupBox
    Friend WithEvents grdDatos As CapaUtil.TellaNoGrid
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMto9 As CapaUtil.TellaNoBotonMto
    Friend WithEvents btnBuscar9 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents lblAsociado8 As CapaUtil.TellaNoLabelAsociado
#End Region

End Class
