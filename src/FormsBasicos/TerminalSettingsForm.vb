' Declares, as Friend WithEvents fields, the controls of a terminal settings form that derives
' from CapaUtil.zFormBase, using CapaUtil editor, button and label types alongside standard
' WinForms group boxes and labels. No field is given an instance here, so each holds Nothing until
' something assigns a control to it. Friend exposes the fields to the whole assembly. WithEvents
' lets methods of this class attach to their events with Handles clauses, and assigning a new
' control to a field moves those handlers to it.
Imports CapaRecursos.Propietario
Imports CapaUtil
Partial Class TerminalSettingsForm

    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Renaming or deleting any WithEvents field breaks, at compile time, every Handles clause that
    ''' names it.
    ''' </summary>
    Friend WithEvents LblComentario_Repeticiones_TicFac As System.Windows.Forms.Label
    Friend WithEvents Comentario_Repeticiones_TicFac As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ReportsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Numeracion_Informes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Hora_Informes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Informes_Codigo_Desc As CapaUtil.TellaNoEditorOption
    Friend WithEvents LblInformes_Nif As System.Windows.Forms.Label
    Friend WithEvents Informes_Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblInformes_Poblacion As System.Windows.Forms.Label
    Friend WithEvents Informes_Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblInformes_Direccion As System.Windows.Forms.Label
    Friend WithEvents Informes_Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblInformes_Nombre_Empresa As System.Windows.Forms.Label
    Friend WithEvents Informes_Nombre_Empresa As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Visualizar_Camarero_Comanda As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EmployeesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Empleados_Solo_Con_Dispositivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Control_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Recuperar_Empleado_Ultima_Linea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Empleado_Grafico As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VouchersGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' VouchersButton, VouchersLabel and Diseno_Vales sit together, but nothing here links them to
    ''' each other.
    ''' </summary>
    Friend WithEvents VouchersButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents VouchersLabel As System.Windows.Forms.Label
    Friend WithEvents Diseno_Vales As CapaUtil.TellaNoLabelAsociado

    Friend WithEvents LblNumeracion_Vale As System.Windows.Forms.Label
    Friend WithEvents Numeracion_Vales As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GiftTicketGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Ticket_Regalo_Tda As CapaUtil.TellaNoEditorCheck

    ''' <summary>
    ''' This is a ToolStripButton, so it can only be shown inside a ToolStrip, unlike the other
    ''' controls, which are ordinary controls.
    ''' </summary>
    Friend WithEvents RegularizationToolButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Motivo_Regularizacion follows a pattern of a numeric editor with its own TellaNoBotonMto,
    ''' TellaNoBotonBuscador and TellaNoLabelAsociado. Codigo_Comunicaciones and Codigo_Config_Email
    ''' repeat the same pattern.
    ''' </summary>
    Friend WithEvents Motivo_Regularizacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RegularizationMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RegularizationSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RegularizationLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblMotivo_Regularizacion As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Label4 to Label8 and Nombre_Precio1 to Nombre_Precio5 are five labels and five text editors,
    ''' but nothing in the names themselves pairs a given label with a given editor.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Precio5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio1 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' UltraTabPageControl comes from the Infragistics UltraWinTabControl library and is a single
    ''' page of an UltraTabControl.
    ''' </summary>
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' PriceMtoButton, PriceSearchButton and zlbl_ComuTerm are declared together, but no price
    ''' editor field appears alongside them.
    ''' </summary>
    Friend WithEvents PriceMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PriceSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents zlbl_ComuTerm As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Codigo_TerminalComunicaciones and Codigo_Comunicaciones are separate numeric editors, so
    ''' each must be read and written on its own.
    ''' </summary>
    Friend WithEvents Codigo_TerminalComunicaciones As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Comunicaciones As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CommunicationsLabel As System.Windows.Forms.Label
    Friend WithEvents CommunicationsMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CommunicationsSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CommunicationsAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' ServidorSQLTAC and ServidorSQLCAT are two separate text editors of the same type.
    ''' </summary>
    Friend WithEvents ServidorSQLTAC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ServidorSQLCAT As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Avanzadas2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Avanzadas1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents VisualizacionDisplayPeso As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DisplayGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Modo_Balanza, Peticion_Cambio and Tipo_Impresion_Informes are TellaNoEditorOption controls,
    ''' unlike the TellaNoEditorCheck flags around them.
    ''' </summary>
    Friend WithEvents Modo_Balanza As CapaUtil.TellaNoEditorOption
    Friend WithEvents Referencia_TicAparcado As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Mantener_PrecioManual_Barra As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Peticion_Cambio As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Impresion_Informes As CapaUtil.TellaNoEditorOption
    Friend WithEvents Codigo_Config_Email As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents EmailMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents EmailSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbConfigEmail As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Numero_Max_Repeticiones_Justificantes has two click buttons, JustificantesButtonOne and
    ''' JustificantesButtonTwo, declared right after it.
    ''' </summary>
    Friend WithEvents Numero_Max_Repeticiones_Justificantes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents JustificantesButtonOne As CapaUtil.TellaNoBotonClick
    Friend WithEvents JustificantesButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents DevolutionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DevoluIVA As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BlockingGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Motivo_Bloqueo is a text editor declared together with the Terminal_Bloqueado check and its
    ''' label.
    ''' </summary>
    Friend WithEvents Motivo_Bloqueo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Terminal_Bloqueado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Motivo_BloqueoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' BorrarDisplayDespuesDeTicket is a check editor like VisualizacionDisplayPeso.
    ''' </summary>
    Friend WithEvents BorrarDisplayDespuesDeTicket As CapaUtil.TellaNoEditorCheck
End Class
