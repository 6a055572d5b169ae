' Sets up a customer editing form built on zFormBase by answering two configuration events that
' the base form raises through Handles clauses. ActivarTabla hands a fresh CustomerMaintenance
' object, the DsClientes DataSet and three binding sources (client, commission and discount) to
' the config object it receives. ConfigurarControles points the CodigoBuscar search button at the
' Clientes table, a list of its columns and the Codigo editor. The fields declare the tabs,
' editors, search and maintenance buttons and labels the form uses, and WithEvents lets handlers
' in this class attach to their events.
Imports Etiquetas
Imports CapaDatos
Imports CapaUtil
Imports cteFacturacion

Partial Public Class CustomerEditForm2
    Inherits CapaUtil.zFormBase


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' MainTabs is a CapaUtil type, while the tab page fields declared next are Infragistics
    ''' UltraTabPageControl objects.
    ''' </summary>
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Nombre_Fiscal As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' ClientBindingSource is the first binding source passed to AddBs in ActivarTabla, so it is
    ''' registered with the config object before the commission and discount sources.
    ''' </summary>
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This field holds the instance that ActivarTabla assigns to Ref_DataSet, so the config object
    ''' gets a reference to this same DataSet object, not a copy.
    ''' </summary>
    Friend WithEvents DsClientes As CapaDatos.DsClientes
    ''' <summary>
    ''' The name Codigo is the same as the first column listed in CodigoBuscar's Cfg03_ColumnasSQL
    ''' setting.
    ''' </summary>
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Of the search buttons declared here, this is the only one that the handlers in this class
    ''' configure.
    ''' </summary>
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Direccion2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Comercial As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Web As CapaUtil.TellaNoEditorTexto
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fax As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tel_Movil As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tel_Fijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PopulationMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PopulationSearchButton As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' DiscountBindingSource is the last of the three sources passed to AddBs in ActivarTabla.
    ''' </summary>
    Friend WithEvents DiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Descuento As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DiscountMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents DiscountSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DiscountLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Una_Fra_Por_Albaran As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Num_Copias_Fra As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Representante As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RepresentativeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RepresentativeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RepresentativeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CommissionMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CommissionSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CommissionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Porcen_Comision As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' CommissionBindingSource is registered between the client and discount sources in
    ''' ActivarTabla, so a binding source declared here only reaches the config object if it gets
    ''' its own AddBs call there.
    ''' </summary>
    Friend WithEvents CommissionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TpvOptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Facturar_Desde_Tpv_Que_Hacer As CapaUtil.TellaNoEditorOption
    Friend WithEvents TpvTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NotesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NotesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FormatLabelLeft As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FormatLabelRight As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Fecha_Alta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Pais As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NoEnviar_Documentacion_Email As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EmailLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EmailMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents EmailSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Tpv_QueTarifaAplicar As CapaUtil.TellaNoEditorOption
    Friend WithEvents Albaranes_No_Valorados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Tipo_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BlinkingLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents TariffLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DocumentsSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Opcion_Documentos_Tpv As CapaUtil.TellaNoEditorOption
    Friend WithEvents Serie_Venta_Tpv As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TarifaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TariffAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TariffAssociatedSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TariffAssociatedMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AccountLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AccountSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AccountMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AccountNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Cuenta_PGC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Porcen_Retencion_Comercial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Retencion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Porcen_Retencion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dia_Pago2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dia_Pago1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MtoTarifa As CapaUtil.TellaNoBotonMto
    Friend WithEvents ToolStripSendButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Enviar_Email_Publicidad As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Cliente_Habitual As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LoyaltyNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_PrecioLabel2 As Label
    Friend WithEvents Label1 As Label
#End Region



    ''' <summary>
    ''' The screen edits the customers (CapaDatosProcesos's CustomerMaintenance) over its DataSet: the customer,
    ''' its agreed prices (Lin(2)) and its contacts (Lin(4)).
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' A new CustomerMaintenance is created each time the base raises cfg_ActivarTabla, with
        ' five positional Boolean arguments (False, True, False, True, False). Their meaning is
        ' set by that class, so check its constructor before changing any of them.
        c.Ref_Mto = New CapaDatosProcesos.CustomerMaintenance(False, True, False, True, False)
        ' Ref_DataSet is set before any AddBs call, so the DataSet is in place on the config
        ' object before the binding sources are added.
        c.Ref_DataSet = DsClientes
        ' The three AddBs calls register the sources in the order client, commission, discount,
        ' and that order can be seen by whatever reads the config object afterwards.
        c.AddBs(ClientBindingSource)
        c.AddBs(CommissionBindingSource)
        c.AddBs(DiscountBindingSource)
    End Sub

    ''' <summary>
    ''' The customer search returns the chosen code into Codigo, the key, as the other customer
    ''' searches of the back office list them.
    ''' </summary>
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        ' The three settings are given in numbered order: first the linked control, then the SQL
        ' table name, then the columns.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        ' Clientes is the table named for the search, and every column on the next line has to
        ' exist in it for the SQL to run.
        CodigoBuscar.Cfg02_TablaSQL = "Clientes"
        ' This is a comma-separated list with no spaces. Codigo comes first, and the customer
        ' names, postcode, town, both phone numbers and Nif follow, so adding a column means
        ' appending its name after a comma.
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre_Fiscal,Nombre_Comercial,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil,Nif"
    End Sub

End Class
