' Sets up an invoice maintenance screen on the zFormBase framework, with the form's toolbar, tabs,
' labels, editors and binding sources declared as fields. The form does not override base methods;
' it supplies its setup through two base-class events instead. On cfg_ActivarTabla it hands the
' configuration object a data object, the DataSet and the binding sources. On cfg_OrdenControles
' it registers which controls take focus and what input each accepts. Both handlers are wired with
' Handles, so they run whenever the base class raises those events.
Imports CapaUtil.Utilidades
Imports CapaDatos_Gestion
Imports CapaDatos

Imports System.Net.Mail
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.Utilidades.Fichero

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DeliveryNoteForm2
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are declared WithEvents, so any method of this partial class can attach to their
    ''' events with a Handles clause. Assigning a new control to one of these fields moves those
    ''' handlers to the new instance.
    ''' </summary>
    Friend WithEvents toolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents tabBar As CapaUtil.TellaNoPestanya
    Friend WithEvents tabPageMain As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tabBarSecondary As CapaUtil.TellaNoPestanya
    Friend WithEvents sharedTabPageTwo As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents tabPageExtra As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents linkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents bindingSourceMain As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceSecondary As System.Windows.Forms.BindingSource
    Friend WithEvents extraLabelOne As CapaUtil.TellaNoLabelFormat
    Friend WithEvents extraLabelTwo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents extraLabelThree As CapaUtil.TellaNoLabelFormat
    Friend WithEvents extraLabelFour As CapaUtil.TellaNoLabelFormat
    Friend WithEvents extraLabelFive As CapaUtil.TellaNoLabelFormat
    Friend WithEvents extraLabelSix As CapaUtil.TellaNoLabelFormat
    Friend WithEvents searchButtonExtra As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents linkedLabelExtra As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents bindingSourceThird As System.Windows.Forms.BindingSource
    Friend WithEvents toolStripButtonOne As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripButtonTwo As System.Windows.Forms.ToolStripButton
    Friend WithEvents captionLabelA As System.Windows.Forms.Label
    Friend WithEvents captionLabelB As System.Windows.Forms.Label
    Friend WithEvents toolStripButtonThree As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents menuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents captionLabelC As System.Windows.Forms.Label
    Friend WithEvents captionLabelD As System.Windows.Forms.Label
    Friend WithEvents captionLabelE As System.Windows.Forms.Label
    Friend WithEvents captionLabelF As System.Windows.Forms.Label
    Friend WithEvents captionLabelG As System.Windows.Forms.Label
    Friend WithEvents captionLabelH As System.Windows.Forms.Label
    Friend WithEvents captionLabelI As System.Windows.Forms.Label
    Friend WithEvents captionLabelJ As System.Windows.Forms.Label
    Friend WithEvents captionLabelK As System.Windows.Forms.Label
    Friend WithEvents captionLabelL As System.Windows.Forms.Label
    Friend WithEvents captionLabelM As System.Windows.Forms.Label
    Friend WithEvents captionLabelN As System.Windows.Forms.Label
    Friend WithEvents captionLabelO As System.Windows.Forms.Label
    Friend WithEvents captionLabelP As System.Windows.Forms.Label
    Friend WithEvents captionLabelQ As System.Windows.Forms.Label
    Friend WithEvents captionLabelR As System.Windows.Forms.Label
    Friend WithEvents Fra_Rectificada_Concepto1Label As System.Windows.Forms.Label
    Friend WithEvents Fra_Rectificada_ImporteLabel As System.Windows.Forms.Label
    Friend WithEvents Fra_Rectificada_FechaLabel As System.Windows.Forms.Label
    Friend WithEvents captionLabelS As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents captionLabelT As System.Windows.Forms.Label
    Friend WithEvents captionLabelU As System.Windows.Forms.Label
    Friend WithEvents captionLabelV As System.Windows.Forms.Label
    Friend WithEvents captionLabelW As System.Windows.Forms.Label
    Friend WithEvents captionLabelX As System.Windows.Forms.Label
    Friend WithEvents DelegacionLabel As System.Windows.Forms.Label
    Friend WithEvents captionLabelY As System.Windows.Forms.Label
    Friend WithEvents toolStripButtonFour As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' OrdenControles registers this numeric editor right after Num_Factura and gives it the same
    ''' TipoRes value.
    ''' </summary>
    Friend WithEvents Tipo_Remesa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Fecha_Operacion As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label23 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is per-form state: a row and three flags. IsLocked is a Public field rather than a
    ''' property, so any class holding the form can read or set it directly, with no code running on
    ''' change.
    ''' </summary>
    Private _dataRow As DataRow
    Private _isLoading As Boolean
    Private _isDirty As Boolean
    Public IsLocked As Boolean


    ''' <summary>
    ''' The screen shows the sales invoices (CapaDatosProcesos's NativeInvoiceDocument) over its DataSet: the
    ''' header, its lines (one a delivery note) in Lin(1) and its due dates in Lin(2).
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' Each time the event is raised, Ref_Mto gets a new NativeInvoiceDocument, and the two
        ' True arguments are passed straight to its constructor. Ref_DataSet is set to the form's
        ' DataSet in the same handler, so both references are replaced together.
        c.Ref_Mto = New CapaDatosProcesos.NativeInvoiceDocument(True, True)
        c.Ref_DataSet = InvoiceDataSet
        ' AddBs is called once per binding source, starting with the header source. The order of
        ' these three calls is the order in which the configuration object receives them, so keep
        ' it when adding or moving a source.
        c.AddBs(InvoiceBindingSource)
        c.AddBs(Bindings)
        c.AddBs(ReceiptBindingSource)
    End Sub

    ''' <summary>
    ''' The series and number are the invoice's key (the series is shown, not typed); the
    ''' remittance type is the one field of the header the screen edits. The delivery notes are
    ''' shown, the due dates edited.
    ''' </summary>
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        ' Controls are registered in the order the focus follows: the key first, then the number
        ' and the remittance type, and last the two grids. Inserting a control between these calls
        ' changes where it falls in that sequence.
        x.AddClaveNoEditable(Serie)
        x.Add(Num_Factura, CapaUtil.zModTipos.TipoRes.Numerico9)
        x.Add(Tipo_Remesa, CapaUtil.zModTipos.TipoRes.Numerico9)
        ' Each grid is registered through AddGrid with either GridNoEditable or GridEditable. To
        ' let the user change the delivery-note grid, this TipoRes argument is the value to
        ' switch.
        x.AddGrid(Grid_Busq_Albaranes, CapaUtil.zModTipos.TipoRes.GridNoEditable)
        x.AddGrid(Grid_Resumen_Forma_Pago, CapaUtil.zModTipos.TipoRes.GridEditable)
    End Sub
End Class
