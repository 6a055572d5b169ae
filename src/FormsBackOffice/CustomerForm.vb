' Configures the customer editing form that inherits from CapaUtil.zFormBase. The Region declares
' the form's labels, toolbar buttons and TellaNo editor controls. When the base form raises
' cfg_ActivarTabla, ActivarTabla fills the configuration object it receives with a new
' CustomerMaintenance, the DsClientes DataSet and three binding sources.
Imports CapaDatos

Partial Public Class CustomerForm
    Inherits CapaUtil.zFormBase
#Region " Código generado por el Diseñador de Windows Forms "

    Private WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents InactiveCustomerButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Motivo_Cliente_Inactivo is a text editor, while Cliente_Inactivo beside it is a check
    ''' editor.
    ''' </summary>
    Friend WithEvents Motivo_Cliente_Inactivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cliente_Inactivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LocalCardIdButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Numero_Identificacion_Local_TarjetasPrepago As CapaUtil.TellaNoEditorTexto
    Friend WithEvents InactiveCustomerLabel As System.Windows.Forms.Label
    Private WithEvents DocumentTypeLabel As System.Windows.Forms.Label
    Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
    Private WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents ResidenceCountryLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents CountryResidenceButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' Tipo_Cliente through Ficha_Entrada5 all use the numeric editor, while Codigo_Postal above
    ''' and Nombre_Fiscal_Largo below use the text editor.
    ''' </summary>
    Friend WithEvents Tipo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tarifa_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Remesa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ficha_Entrada1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ficha_Entrada2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ficha_Entrada3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ficha_Entrada4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ficha_Entrada5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto
#End Region


    ''' <summary>
    ''' The screen edits the customers (CapaDatosProcesos's CustomerMaintenance) over its DataSet: the customer,
    ''' its agreed prices (Lin(2)) and its contacts (Lin(4)).
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' A new CustomerMaintenance is built each time the event fires. Its five Boolean arguments
        ' are positional literals, so their meaning is defined by that constructor.
        c.Ref_Mto = New CapaDatosProcesos.CustomerMaintenance(False, True, False, True, False)
        c.Ref_DataSet = DsClientes
        ' All three binding sources are added to the same configuration object: clients first,
        ' then commission, then discount.
        c.AddBs(ClientsBindingSource)
        c.AddBs(CommissionBindingSource)
        c.AddBs(DiscountBindingSource)
    End Sub

End Class
