<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DeliveryNoteForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared for the Windows Forms designer, which rewrites this file when the
    ''' form is saved in it, so hand edits here can be lost. A Friend WithEvents field can be named
    ''' in a Handles clause, and renaming one breaks every clause that names it. Assigning a new
    ''' object to such a field detaches its handlers from the old object and attaches them to the
    ''' new one.
    ''' </summary>
    Friend WithEvents _toolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents _tabBar As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' A shared-controls page holds controls that are shown on all tabs of the tab control that
    ''' owns it.
    ''' </summary>
    Friend WithEvents _sharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' An UltraTabPageControl holds the contents of one tab, and the controls placed on it are
    ''' shown only while that tab is selected, unlike those on the shared-controls pages.
    ''' </summary>
    Friend WithEvents _mainTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _secondaryTabBar As CapaUtil.TellaNoPestanya
    Friend WithEvents _sharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _tabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageExtra As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl

    ''' <summary>
    ''' Replacing this data set instance at run time moves its Handles-bound handlers to the new
    ''' instance, and the old one stops raising events into this form.
    ''' </summary>
    Friend WithEvents _albaranesDataSet As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents _fechaAlbaranEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _bindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _numAlbaranEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _codigoClienteEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _codigoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _associatedLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _representanteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _mtoButton1 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _associatedLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _almacenSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _mtoButton2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _associatedLabel3 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _searchButton3 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _mtoButton3 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _mtoButton4 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _associatedLabel4 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _tabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _searchButton5 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _agenciaMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _notasAlbaran5Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _notasAlbaran4Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _notasAlbaran3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _notasAlbaran2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _notasAlbaran1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _serieSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _serieLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _nombreClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _provinciaClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _poblacionClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _cpClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _direccion2ClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _direccion1ClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _nombreDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _delegacionSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _delegacionEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _emailDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _provinciaDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _poblacionDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _cpDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _direccion2DelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _direccion1DelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _totalAlbaranLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalRecLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalIvasLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalBasesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _base1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel6 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel7 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel8 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel9 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel10 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel11 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel12 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel13 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel14 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel15 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel16 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel17 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel18 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel19 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel20 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel21 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel22 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel23 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel24 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel25 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel26 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel27 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formatLabel28 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _referenciaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _numBultosEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _formaEnvioEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _formatLabel29 As CapaUtil.TellaNoLabelFormat
    ''' <summary>
    ''' Unlike the other totals declared above, which are TellaNoLabelFormat, this one is a plain
    ''' Windows Forms Label, so it has only the standard Label members.
    ''' </summary>
    Friend WithEvents _totalPuntoVerdeLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' This second BindingSource field is a separate instance from _bindingSource; it is not one of
    ''' the two sources that ActivarTabla registers with the configuration object.
    ''' </summary>
    Friend WithEvents _bindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents _toolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolStripButton2 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A PrintDialog only gathers the printer and page choices when it is shown with ShowDialog; it
    ''' prints nothing by itself.
    ''' </summary>
    Friend WithEvents _printDialog As System.Windows.Forms.PrintDialog

    Friend WithEvents _albaranNoValoradoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _toolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _aceptarCreditoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _toolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolStripButton5 As System.Windows.Forms.ToolStripButton

    Friend WithEvents _totalBeneficioPmcLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalBeneficioUpcLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _toolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _associatedLabel5 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _serieFacturaLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _numeroFacturaLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _label6 As System.Windows.Forms.Label

    Friend WithEvents _tabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _fraRectificadaSerieLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _fraRectificadaImporteLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _fraRectificadaFechaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _fraRectificadaConcepto3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fraRectificadaConcepto2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fraRectificadaConcepto1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _clickButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _fraRectificadaNumFacturaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _label9 As System.Windows.Forms.Label

    Friend WithEvents _toolStripButton7 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A ToolStripDropDownButton opens a list of ToolStripItems when clicked, and each item raises
    ''' its own Click event, so handlers go on the menu items rather than on this button.
    ''' </summary>
    Friend WithEvents _toolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents _menuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _emailLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _faxLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _telefonoMovilLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _telefono2Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _telefono1Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _telefono1DelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _faxDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _telefonoMovilDelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _telefono2DelegacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _toolStripButton8 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' From here the labels are Private and not WithEvents, so no Handles clause can target them
    ''' and no other class can reach them. Any event handling on these needs AddHandler.
    ''' </summary>
    Private _label10 As System.Windows.Forms.Label
    Private Codigo_ClienteLabel As System.Windows.Forms.Label
    Private AlmacenLabel As System.Windows.Forms.Label
    Private RepresentanteLabel As System.Windows.Forms.Label
    Private Fecha_AlbaranLabel As System.Windows.Forms.Label
    Private Num_AlbaranLabel As System.Windows.Forms.Label
    Private _label15 As System.Windows.Forms.Label
    Private Label4 As System.Windows.Forms.Label
    Private Label2 As System.Windows.Forms.Label
    Private Label1 As System.Windows.Forms.Label
    Private _label17 As System.Windows.Forms.Label
    Private _label19 As System.Windows.Forms.Label
    Private _label20 As System.Windows.Forms.Label
    Private _label21 As System.Windows.Forms.Label
    Private _label22 As System.Windows.Forms.Label
    Private _label23 As System.Windows.Forms.Label
    Private _label24 As System.Windows.Forms.Label
    Private Label14 As System.Windows.Forms.Label
    Private Label13 As System.Windows.Forms.Label
    Private Label12 As System.Windows.Forms.Label
    Private Label11 As System.Windows.Forms.Label
    Private DelegacionLabel As System.Windows.Forms.Label
    Private Notas_Albaran1Label As System.Windows.Forms.Label
    Private _label25 As System.Windows.Forms.Label
    Private Label16 As System.Windows.Forms.Label
    Private ReferenciaLabel As System.Windows.Forms.Label
    Private Num_BultosLabel As System.Windows.Forms.Label
    Private Forma_EnvioLabel As System.Windows.Forms.Label
    Private _label26 As System.Windows.Forms.Label
    Private Total_Beneficio_PMCLabel As System.Windows.Forms.Label
    Private Total_Beneficio_UPCLabel As System.Windows.Forms.Label
    Private _label27 As System.Windows.Forms.Label
    Private Fra_Rectificada_Concepto3Label As System.Windows.Forms.Label
    Private Fra_Rectificada_Concepto2Label As System.Windows.Forms.Label
    Private Fra_Rectificada_Concepto1Label As System.Windows.Forms.Label
    Private Fra_Rectificada_ImporteLabel As System.Windows.Forms.Label
    Private Fra_Rectificada_FechaLabel As System.Windows.Forms.Label
    Private _label28 As System.Windows.Forms.Label
    Private Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here the fields are Friend WithEvents again, so the rule about Private labels above
    ''' ends with Label18, and these can be named in Handles clauses.
    ''' </summary>
    Friend WithEvents _toolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _clickButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _toolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _searchButton6 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButton7 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _menuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _representanteEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _almacenEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _formaPagoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _tarifaVentaEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _tarifaSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _agenciaTransporteEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _toolStripButton13 As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' These flags are plain Boolean fields, so each is False until some code assigns it.
    ''' </summary>
    Private _initialized As Boolean
    ''' <summary>
    ''' This field and _canSave are Public, so any code holding the form can read or change them,
    ''' not only this class.
    ''' </summary>
    Public _allowEdit As Boolean
    ''' <summary>
    ''' Being Public as well, this flag can be changed from outside the form between calls, so code
    ''' here cannot assume it still holds the value it last set.
    ''' </summary>
    Public _canSave As Boolean
    ''' <summary>
    ''' Unlike the two flags above, this one is Private, so only this class can set it, and it
    ''' starts as False like _initialized.
    ''' </summary>
    Private _suppressEvents As Boolean

    ''' <summary>
    ''' The screen edits the sales delivery notes (CapaDatosProcesos's SalesNoteMaintenance) over its DataSet: the
    ''' header and, in Lin(1), its lines.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' The maintenance object is kept in _albaran as well as handed to c.Ref_Mto, so Totalizar
        ' calls Procesar on the same instance that the configuration object receives. The two
        ' Boolean arguments are positional, and their meaning lies in the SalesNoteMaintenance
        ' constructor.
        _albaran = New CapaDatosProcesos.SalesNoteMaintenance(True, False)
        c.Ref_Mto = _albaran
        ' The DataSet is assigned before the binding sources are added, so the configuration
        ' object already holds the data and the maintenance object when AddBs runs.
        c.Ref_DataSet = DsAlbaranesGestion
        ' The header source is registered first and the lines' source second.
        ' DeliveryBindingSource is also the source whose ListChanged event CabeceraActual handles.
        c.AddBs(DeliveryBindingSource)
        c.AddBs(ArticleBindingSource)
    End Sub

    ' Under Mono the lines' source takes its relation's list from the header's current row only when the header's
    ' list is reset, not when a header row is added (a document read or new): it is reset then.
    Private Sub CabeceraActual(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles DeliveryBindingSource.ListChanged
        ' ResetBindings(False) raises a ListChanged of type Reset with no schema change. Because
        ' this handler acts only on ItemAdded, the Reset it raises does not re-enter the branch.
        ' For example, reading a note adds one header row, which raises ItemAdded, which then
        ' causes exactly one Reset that the handler ignores.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then DeliveryBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' This field is assigned only in ActivarTabla. If cfg_AntesDeGrabarRegistro were raised before
    ''' cfg_ActivarTabla, the field would still be Nothing, and Procesar would throw a
    ''' NullReferenceException.
    ''' </summary>
    Private _albaran As CapaDatosProcesos.SalesNoteMaintenance

    ''' <summary>
    ''' The note is saved with its amounts: CapaDatosProcesos's totals step, which GrabarAlbaran runs before saving.
    ''' </summary>
    Private Sub Totalizar(ByRef Cancel As Boolean) Handles Me.cfg_AntesDeGrabarRegistro
        ' Cancel is left as received, so this handler never blocks the save by itself. An
        ' exception from Procesar leaves the handler without reaching the save.
        _albaran.Procesar()
    End Sub

    ''' <summary>
    ''' Registers the header fields, the series and number first (the note's key; the series is
    ''' shown, not typed), then the lines grid with the article lookup on its article column.
    ''' </summary>
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        ' The restriction is built first because the Articulo column registration at the end of
        ' this method takes it as its last argument. It is created with the ColumnaBotonBusqueda
        ' type, and its ColumnaBotonBusqueda flag is also set to True.
        Dim RestriccionArticulo As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        RestriccionArticulo.ColumnaBotonBusqueda = True
        ' The table and column names are plain strings. Renaming the Articulos table, or its
        ' Codigo or Descripcion columns, breaks the lookup with no compile-time error.
        RestriccionArticulo.SQL_Tabla = "Articulos"
        ' Both columns go in one comma-separated string with Codigo first and no spaces.
        RestriccionArticulo.SQL_Columnas = "Codigo,Descripcion"

        ' AddClaveNoEditable is used only for Serie. Every other header field goes through Add,
        ' with an optional type and an optional default, in the order they are registered.
        x.AddClaveNoEditable(Serie)
        x.Add(Num_Albaran, CapaUtil.zModTipos.TipoRes.Numerico9)
        ' Date.Today is read once, when this handler runs, and that value is what is passed as the
        ' default for the date field. It is not read again for each new note.
        x.Add(Fecha_Albaran, CapaUtil.zModTipos.TipoRes.FechaCorta, Date.Today)
        x.Add(Codigo_Cliente, CapaUtil.zModTipos.TipoRes.Numerico9)
        x.Add(Representante, CapaUtil.zModTipos.TipoRes.Numerico9)
        ' The third argument is the default value, the same slot that Date.Today fills for
        ' Fecha_Albaran. Almacen and Tarifa_Venta pass 1, while Codigo_Cliente, Representante,
        ' Forma_Pago and the other numeric fields pass none.
        x.Add(Almacen, CapaUtil.zModTipos.TipoRes.Numerico9, 1)
        x.Add(Forma_Pago, CapaUtil.zModTipos.TipoRes.Numerico9)
        x.Add(Tarifa_Venta, CapaUtil.zModTipos.TipoRes.Numerico9, 1)
        x.Add(Agencia_Transporte, CapaUtil.zModTipos.TipoRes.Numerico9)
        ' Referencia, Forma_Envio, the two checks, the notes and the corrected-invoice concepts
        ' are added with no type argument, so they take whatever Add applies when that argument is
        ' omitted.
        x.Add(Referencia)
        x.Add(Num_Bultos, CapaUtil.zModTipos.TipoRes.Numerico9)
        x.Add(Forma_Envio)
        x.Add(Albaran_NO_Valorado)
        x.Add(Aceptar_Credito_Superado)
        ' Delegacion is registered as Numerico9 like the other numeric codes, after the two checks
        ' and before the notes, so it follows the order of this list rather than the order of the
        ' numeric fields above.
        x.Add(Delegacion, CapaUtil.zModTipos.TipoRes.Numerico9)
        x.Add(Notas_Albaran1)
        x.Add(Notas_Albaran2)
        x.Add(Notas_Albaran3)
        x.Add(Notas_Albaran4)
        x.Add(Notas_Albaran5)
        x.Add(Fra_Rectificada_Concepto1)
        x.Add(Fra_Rectificada_Concepto2)
        x.Add(Fra_Rectificada_Concepto3)

        ' The grid is registered once as GridEditable. Each AddGridR call then names one of its
        ' columns by string, and a name that does not match a column of the lines' data is not
        ' caught by the compiler.
        x.AddGrid(GridAlbaranesVenta_Lineas, CapaUtil.zModTipos.TipoRes.GridEditable)
        ' Serie and Num_Albaran on the lines share their names with the header's key fields, and
        ' both are hidden from the grid rather than shown read-only.
        x.AddGridR(GridAlbaranesVenta_Lineas, "Serie", CapaUtil.zModTipos.TipoRes.ColumnaOculta)
        x.AddGridR(GridAlbaranesVenta_Lineas, "Num_Albaran", CapaUtil.zModTipos.TipoRes.ColumnaOculta)
        ' Linea is shown but cannot be edited, unlike the two hidden key columns above it.
        x.AddGridR(GridAlbaranesVenta_Lineas, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ' Nothing fills the default-value slot, which is the same slot where header fields pass
        ' Date.Today or 1, so that RestriccionArticulo can be passed in the position after it.
        x.AddGridR(GridAlbaranesVenta_Lineas, "Articulo", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, RestriccionArticulo)
        ' Unidades, Precio and the two discounts each get their own TipoRes: Unidades, Precio, and
        ' Porcentaje for both Dto1 and Dto2.
        x.AddGridR(GridAlbaranesVenta_Lineas, "Unidades", CapaUtil.zModTipos.TipoRes.Unidades)
        x.AddGridR(GridAlbaranesVenta_Lineas, "Precio", CapaUtil.zModTipos.TipoRes.Precio)
        x.AddGridR(GridAlbaranesVenta_Lineas, "Dto1", CapaUtil.zModTipos.TipoRes.Porcentaje)
        x.AddGridR(GridAlbaranesVenta_Lineas, "Dto2", CapaUtil.zModTipos.TipoRes.Porcentaje)
        ' Total is registered as ColumnaNoEditable, so it cannot be typed in the grid. It is the
        ' last column registered.
        x.AddGridR(GridAlbaranesVenta_Lineas, "Total", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
    End Sub
End Class
