<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGestorMonitorEntrega
    Inherits FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ComandaEstado", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estado")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("numTerminalCocina")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("numComandaCocina")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGestorMonitorEntrega))
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TellaNoEditorCombo1 = New CapaUtil.TellaNoEditorCombo()
        Me.EstadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMonitorDeEntrega = New CapaUtil.DsMonitorDeEntrega()
        Me.ComandaEstadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalirBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.RefrescarBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.EnPreparacionBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.EntregasTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.ScrollDownBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.ScrollUpBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.PanelEstadosCargados = New System.Windows.Forms.Panel()
        Me.FiltrosFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.FiltroPreparacionBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.FiltroPreparadoBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.FiltroEntregadoBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.BtnAgrupar = New CapaUtil.TellaNoBotonClick()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.NumeroSeleccionLabel = New CapaUtil.TellaNoLabelFit()
        Me.EstadoSeleccionTellaNoEditorCombo = New CapaUtil.TellaNoEditorCombo()
        Me.OpcionesSeleccionFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.PreparadoBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.EliminarBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.EntregadoBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerAvisos = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NuevoEstadoBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.AyudaBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TellaNoEditorCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMonitorDeEntrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandaEstadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntregasTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEstadosCargados.SuspendLayout()
        Me.FiltrosFlowLayoutPanel.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.EstadoSeleccionTellaNoEditorCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpcionesSeleccionFlowLayoutPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AyudaBotonNaranja)
        Me.PanelPie.Controls.Add(Me.NuevoEstadoBotonNaranja)
        Me.PanelPie.Controls.Add(Me.SalirBotonNaranja)
        Me.PanelPie.Controls.Add(Me.RefrescarBotonNaranja)
        Me.PanelPie.Location = New System.Drawing.Point(0, 479)
        Me.PanelPie.Size = New System.Drawing.Size(952, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelEstadosCargados)
        Me.PanelPpal.Controls.Add(Me.TellaNoEditorCombo1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(952, 548)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoEditorCombo1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelEstadosCargados, 0)
        '
        'TellaNoEditorCombo1
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.TellaNoEditorCombo1.Appearance = Appearance3
        Me.TellaNoEditorCombo1.BackColor = System.Drawing.Color.White
        Me.TellaNoEditorCombo1.DataSource = Me.EstadoBindingSource
        Me.TellaNoEditorCombo1.DisplayMember = "descripcion"
        Me.TellaNoEditorCombo1.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.TellaNoEditorCombo1.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.TellaNoEditorCombo1.Location = New System.Drawing.Point(260, 1)
        Me.TellaNoEditorCombo1.Name = "TellaNoEditorCombo1"
        Me.TellaNoEditorCombo1.Size = New System.Drawing.Size(144, 27)
        Me.TellaNoEditorCombo1.TabIndex = 5
        Me.TellaNoEditorCombo1.Visible = False
        '
        'EstadoBindingSource
        '
        Me.EstadoBindingSource.DataMember = "Estado"
        Me.EstadoBindingSource.DataSource = Me.DsMonitorDeEntrega
        '
        'DsMonitorDeEntrega
        '
        Me.DsMonitorDeEntrega.DataSetName = "DsMonitorDeEntrega"
        Me.DsMonitorDeEntrega.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComandaEstadoBindingSource
        '
        Me.ComandaEstadoBindingSource.DataMember = "ComandaEstado"
        Me.ComandaEstadoBindingSource.DataSource = Me.DsMonitorDeEntrega
        '
        'SalirBotonNaranja
        '
        Me.SalirBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.SalirBotonNaranja.ConHover = True
        Me.SalirBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirBotonNaranja.Image = Nothing
        Me.SalirBotonNaranja.Location = New System.Drawing.Point(693, 11)
        Me.SalirBotonNaranja.Name = "SalirBotonNaranja"
        Me.SalirBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.SalirBotonNaranja.TabIndex = 0
        Me.SalirBotonNaranja.Text = "Salir"
        Me.SalirBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefrescarBotonNaranja
        '
        Me.RefrescarBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.RefrescarBotonNaranja.ConHover = True
        Me.RefrescarBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefrescarBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefrescarBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.RefrescarBotonNaranja.Image = Nothing
        Me.RefrescarBotonNaranja.Location = New System.Drawing.Point(321, 11)
        Me.RefrescarBotonNaranja.Name = "RefrescarBotonNaranja"
        Me.RefrescarBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.RefrescarBotonNaranja.TabIndex = 1
        Me.RefrescarBotonNaranja.Text = "Refrescar"
        Me.RefrescarBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EnPreparacionBotonNaranja
        '
        Me.EnPreparacionBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.EnPreparacionBotonNaranja.ConHover = True
        Me.EnPreparacionBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EnPreparacionBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.EnPreparacionBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnPreparacionBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.EnPreparacionBotonNaranja.Image = Nothing
        Me.EnPreparacionBotonNaranja.Location = New System.Drawing.Point(10, 10)
        Me.EnPreparacionBotonNaranja.Margin = New System.Windows.Forms.Padding(10)
        Me.EnPreparacionBotonNaranja.Name = "EnPreparacionBotonNaranja"
        Me.EnPreparacionBotonNaranja.Size = New System.Drawing.Size(153, 45)
        Me.EnPreparacionBotonNaranja.TabIndex = 2
        Me.EnPreparacionBotonNaranja.Text = "En Preparación"
        Me.EnPreparacionBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntregasTellaNoGrid
        '
        Me.EntregasTellaNoGrid.ArribaAbajo = False
        Me.EntregasTellaNoGrid.AsignarLayoutEdicion = False
        Me.EntregasTellaNoGrid.AsignarLayoutLectura = True
        Me.EntregasTellaNoGrid.BloquearEdicion = False
        Me.EntregasTellaNoGrid.DataSource = Me.ComandaEstadoBindingSource
        Me.EntregasTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand5.CardSettings.AllowLabelSizing = False
        UltraGridBand5.CardSettings.AllowSizing = False
        UltraGridBand5.CardSettings.AutoFit = True
        UltraGridBand5.CardSettings.CaptionField = "Estado"
        UltraGridBand5.CardSettings.MaxCardAreaCols = 3
        UltraGridBand5.CardSettings.Style = Infragistics.Win.UltraWinGrid.CardStyle.VariableHeight
        UltraGridBand5.CardSettings.Width = 300
        UltraGridColumn5.Header.Caption = "Id"
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 140
        UltraGridColumn13.Header.Caption = "Descripción"
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn13.Hidden = True
        UltraGridColumn6.EditorControl = Me.TellaNoEditorCombo1
        UltraGridColumn6.Header.Caption = "Estado"
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn6.Width = 170
        UltraGridColumn14.Header.Caption = "Terminal"
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.Caption = "Número"
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn15.Width = 89
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn13, UltraGridColumn6, UltraGridColumn14, UltraGridColumn15})
        Me.EntregasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.EntregasTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.EntregasTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.BackColor2 = System.Drawing.Color.SlateGray
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.EntregasTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Me.EntregasTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EntregasTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.EntregasTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Me.EntregasTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Me.EntregasTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.EntregasTellaNoGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance12.BackColor = System.Drawing.Color.SlateGray
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Appearance12.ForeColor = System.Drawing.Color.White
        Me.EntregasTellaNoGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance12
        Me.EntregasTellaNoGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.EntregasTellaNoGrid.Location = New System.Drawing.Point(13, 15)
        Me.EntregasTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.EntregasTellaNoGrid.Name = "EntregasTellaNoGrid"
        Me.EntregasTellaNoGrid.Size = New System.Drawing.Size(309, 370)
        Me.EntregasTellaNoGrid.TabIndex = 4
        '
        'ScrollDownBotonNaranja
        '
        Me.ScrollDownBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownBotonNaranja.ConHover = True
        Me.ScrollDownBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.ScrollDownBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.BajarLista
        Me.ScrollDownBotonNaranja.Image = Nothing
        Me.ScrollDownBotonNaranja.Location = New System.Drawing.Point(329, 340)
        Me.ScrollDownBotonNaranja.Name = "ScrollDownBotonNaranja"
        Me.ScrollDownBotonNaranja.Size = New System.Drawing.Size(52, 45)
        Me.ScrollDownBotonNaranja.TabIndex = 6
        Me.ScrollDownBotonNaranja.Text = Nothing
        Me.ScrollDownBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollUpBotonNaranja
        '
        Me.ScrollUpBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpBotonNaranja.ConHover = True
        Me.ScrollUpBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.ScrollUpBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.SubirLista
        Me.ScrollUpBotonNaranja.Image = Nothing
        Me.ScrollUpBotonNaranja.Location = New System.Drawing.Point(329, 15)
        Me.ScrollUpBotonNaranja.Name = "ScrollUpBotonNaranja"
        Me.ScrollUpBotonNaranja.Size = New System.Drawing.Size(52, 45)
        Me.ScrollUpBotonNaranja.TabIndex = 7
        Me.ScrollUpBotonNaranja.Text = Nothing
        Me.ScrollUpBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEstadosCargados
        '
        Me.PanelEstadosCargados.BackColor = System.Drawing.Color.White
        Me.PanelEstadosCargados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEstadosCargados.Controls.Add(Me.FiltrosFlowLayoutPanel)
        Me.PanelEstadosCargados.Controls.Add(Me.BtnAgrupar)
        Me.PanelEstadosCargados.Controls.Add(Me.EntregasTellaNoGrid)
        Me.PanelEstadosCargados.Controls.Add(Me.ScrollUpBotonNaranja)
        Me.PanelEstadosCargados.Controls.Add(Me.ScrollDownBotonNaranja)
        Me.PanelEstadosCargados.Location = New System.Drawing.Point(7, 18)
        Me.PanelEstadosCargados.Name = "PanelEstadosCargados"
        Me.PanelEstadosCargados.Size = New System.Drawing.Size(396, 448)
        Me.PanelEstadosCargados.TabIndex = 8
        '
        'FiltrosFlowLayoutPanel
        '
        Me.FiltrosFlowLayoutPanel.Controls.Add(Me.FiltroPreparacionBotonNaranja)
        Me.FiltrosFlowLayoutPanel.Controls.Add(Me.FiltroPreparadoBotonNaranja)
        Me.FiltrosFlowLayoutPanel.Controls.Add(Me.FiltroEntregadoBotonNaranja)
        Me.FiltrosFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FiltrosFlowLayoutPanel.Location = New System.Drawing.Point(0, 398)
        Me.FiltrosFlowLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.FiltrosFlowLayoutPanel.Name = "FiltrosFlowLayoutPanel"
        Me.FiltrosFlowLayoutPanel.Size = New System.Drawing.Size(394, 48)
        Me.FiltrosFlowLayoutPanel.TabIndex = 402
        '
        'FiltroPreparacionBotonNaranja
        '
        Me.FiltroPreparacionBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.FiltroPreparacionBotonNaranja.ConHover = True
        Me.FiltroPreparacionBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FiltroPreparacionBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.FiltroPreparacionBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltroPreparacionBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.FiltroPreparacionBotonNaranja.Image = Nothing
        Me.FiltroPreparacionBotonNaranja.Location = New System.Drawing.Point(3, 3)
        Me.FiltroPreparacionBotonNaranja.Name = "FiltroPreparacionBotonNaranja"
        Me.FiltroPreparacionBotonNaranja.Size = New System.Drawing.Size(136, 42)
        Me.FiltroPreparacionBotonNaranja.TabIndex = 399
        Me.FiltroPreparacionBotonNaranja.Text = "En Preparación"
        Me.FiltroPreparacionBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FiltroPreparadoBotonNaranja
        '
        Me.FiltroPreparadoBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.FiltroPreparadoBotonNaranja.ConHover = True
        Me.FiltroPreparadoBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FiltroPreparadoBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.FiltroPreparadoBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltroPreparadoBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.FiltroPreparadoBotonNaranja.Image = Nothing
        Me.FiltroPreparadoBotonNaranja.Location = New System.Drawing.Point(145, 3)
        Me.FiltroPreparadoBotonNaranja.Name = "FiltroPreparadoBotonNaranja"
        Me.FiltroPreparadoBotonNaranja.Size = New System.Drawing.Size(120, 42)
        Me.FiltroPreparadoBotonNaranja.TabIndex = 400
        Me.FiltroPreparadoBotonNaranja.Text = "Preparado"
        Me.FiltroPreparadoBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FiltroEntregadoBotonNaranja
        '
        Me.FiltroEntregadoBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.FiltroEntregadoBotonNaranja.ConHover = True
        Me.FiltroEntregadoBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FiltroEntregadoBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.FiltroEntregadoBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltroEntregadoBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.FiltroEntregadoBotonNaranja.Image = Nothing
        Me.FiltroEntregadoBotonNaranja.Location = New System.Drawing.Point(271, 3)
        Me.FiltroEntregadoBotonNaranja.Name = "FiltroEntregadoBotonNaranja"
        Me.FiltroEntregadoBotonNaranja.Size = New System.Drawing.Size(118, 42)
        Me.FiltroEntregadoBotonNaranja.TabIndex = 401
        Me.FiltroEntregadoBotonNaranja.Text = "Entregado"
        Me.FiltroEntregadoBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAgrupar
        '
        Me.BtnAgrupar.BackColor = System.Drawing.Color.Transparent
        Me.BtnAgrupar.CausesValidation = False
        Me.BtnAgrupar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.BtnAgrupar.Image = CType(resources.GetObject("BtnAgrupar.Image"), System.Drawing.Image)
        Me.BtnAgrupar.Location = New System.Drawing.Point(329, 175)
        Me.BtnAgrupar.Name = "BtnAgrupar"
        Me.BtnAgrupar.Size = New System.Drawing.Size(52, 50)
        Me.BtnAgrupar.TabIndex = 398
        Me.BtnAgrupar.TabStop = False
        Me.BtnAgrupar.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel2.Controls.Add(Me.NumeroSeleccionLabel)
        Me.FlowLayoutPanel2.Controls.Add(Me.EstadoSeleccionTellaNoEditorCombo)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(138, 146)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(253, 155)
        Me.FlowLayoutPanel2.TabIndex = 12
        '
        'NumeroSeleccionLabel
        '
        Me.NumeroSeleccionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumeroSeleccionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComandaEstadoBindingSource, "numComandaCocina", True))
        Me.NumeroSeleccionLabel.Font = New System.Drawing.Font("Arial", 48.0!)
        Me.NumeroSeleccionLabel.ForeColor = System.Drawing.Color.Black
        Me.NumeroSeleccionLabel.Location = New System.Drawing.Point(3, 0)
        Me.NumeroSeleccionLabel.Name = "NumeroSeleccionLabel"
        Me.NumeroSeleccionLabel.Size = New System.Drawing.Size(247, 122)
        Me.NumeroSeleccionLabel.TabIndex = 9
        Me.NumeroSeleccionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EstadoSeleccionTellaNoEditorCombo
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColorDisabled = System.Drawing.Color.White
        Me.EstadoSeleccionTellaNoEditorCombo.Appearance = Appearance31
        Me.EstadoSeleccionTellaNoEditorCombo.BackColor = System.Drawing.Color.White
        Me.EstadoSeleccionTellaNoEditorCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComandaEstadoBindingSource, "estado", True))
        Me.EstadoSeleccionTellaNoEditorCombo.DataSource = Me.EstadoBindingSource
        Me.EstadoSeleccionTellaNoEditorCombo.DisplayMember = "descripcion"
        Me.EstadoSeleccionTellaNoEditorCombo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.EstadoSeleccionTellaNoEditorCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.EstadoSeleccionTellaNoEditorCombo.Location = New System.Drawing.Point(3, 125)
        Me.EstadoSeleccionTellaNoEditorCombo.Name = "EstadoSeleccionTellaNoEditorCombo"
        Me.EstadoSeleccionTellaNoEditorCombo.ReadOnly = True
        Me.EstadoSeleccionTellaNoEditorCombo.Size = New System.Drawing.Size(247, 27)
        Me.EstadoSeleccionTellaNoEditorCombo.TabIndex = 12
        '
        'OpcionesSeleccionFlowLayoutPanel
        '
        Me.OpcionesSeleccionFlowLayoutPanel.Controls.Add(Me.EnPreparacionBotonNaranja)
        Me.OpcionesSeleccionFlowLayoutPanel.Controls.Add(Me.PreparadoBotonNaranja)
        Me.OpcionesSeleccionFlowLayoutPanel.Controls.Add(Me.EliminarBotonNaranja)
        Me.OpcionesSeleccionFlowLayoutPanel.Location = New System.Drawing.Point(5, 57)
        Me.OpcionesSeleccionFlowLayoutPanel.Name = "OpcionesSeleccionFlowLayoutPanel"
        Me.OpcionesSeleccionFlowLayoutPanel.Size = New System.Drawing.Size(521, 62)
        Me.OpcionesSeleccionFlowLayoutPanel.TabIndex = 11
        '
        'PreparadoBotonNaranja
        '
        Me.PreparadoBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.PreparadoBotonNaranja.ConHover = True
        Me.PreparadoBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreparadoBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.PreparadoBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreparadoBotonNaranja.ForeColor = System.Drawing.Color.Blue
        Me.PreparadoBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.PreparadoBotonNaranja.Image = Nothing
        Me.PreparadoBotonNaranja.Location = New System.Drawing.Point(183, 10)
        Me.PreparadoBotonNaranja.Margin = New System.Windows.Forms.Padding(10)
        Me.PreparadoBotonNaranja.Name = "PreparadoBotonNaranja"
        Me.PreparadoBotonNaranja.Size = New System.Drawing.Size(153, 45)
        Me.PreparadoBotonNaranja.TabIndex = 3
        Me.PreparadoBotonNaranja.Text = "Preparado"
        Me.PreparadoBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EliminarBotonNaranja
        '
        Me.EliminarBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.EliminarBotonNaranja.ConHover = True
        Me.EliminarBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EliminarBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.EliminarBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EliminarBotonNaranja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EliminarBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.EliminarBotonNaranja.Image = Nothing
        Me.EliminarBotonNaranja.Location = New System.Drawing.Point(356, 10)
        Me.EliminarBotonNaranja.Margin = New System.Windows.Forms.Padding(10)
        Me.EliminarBotonNaranja.Name = "EliminarBotonNaranja"
        Me.EliminarBotonNaranja.Size = New System.Drawing.Size(153, 45)
        Me.EliminarBotonNaranja.TabIndex = 5
        Me.EliminarBotonNaranja.Text = "Eliminar"
        Me.EliminarBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntregadoBotonNaranja
        '
        Me.EntregadoBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.EntregadoBotonNaranja.ConHover = True
        Me.EntregadoBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EntregadoBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NuevaValoracion
        Me.EntregadoBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntregadoBotonNaranja.ForeColor = System.Drawing.Color.DarkGreen
        Me.EntregadoBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.EntregadoBotonNaranja.Image = Nothing
        Me.EntregadoBotonNaranja.Location = New System.Drawing.Point(141, 311)
        Me.EntregadoBotonNaranja.Margin = New System.Windows.Forms.Padding(10)
        Me.EntregadoBotonNaranja.Name = "EntregadoBotonNaranja"
        Me.EntregadoBotonNaranja.Size = New System.Drawing.Size(247, 45)
        Me.EntregadoBotonNaranja.TabIndex = 4
        Me.EntregadoBotonNaranja.Text = "Entregado"
        Me.EntregadoBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(29, 401)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(485, 42)
        Me.Label1.TabIndex = 8
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel2.Controls.Add(Me.EntregadoBotonNaranja)
        Me.Panel2.Controls.Add(Me.OpcionesSeleccionFlowLayoutPanel)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(409, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(531, 448)
        Me.Panel2.TabIndex = 399
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(529, 45)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Selección"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NuevoEstadoBotonNaranja
        '
        Me.NuevoEstadoBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.NuevoEstadoBotonNaranja.ConHover = True
        Me.NuevoEstadoBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NuevoEstadoBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoEstadoBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.NuevoEstadoBotonNaranja.Image = Nothing
        Me.NuevoEstadoBotonNaranja.Location = New System.Drawing.Point(507, 11)
        Me.NuevoEstadoBotonNaranja.Name = "NuevoEstadoBotonNaranja"
        Me.NuevoEstadoBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.NuevoEstadoBotonNaranja.TabIndex = 11
        Me.NuevoEstadoBotonNaranja.Text = "Nuevo"
        Me.NuevoEstadoBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AyudaBotonNaranja
        '
        Me.AyudaBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.AyudaBotonNaranja.ConHover = True
        Me.AyudaBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.AyudaBotonNaranja.Image = Nothing
        Me.AyudaBotonNaranja.Location = New System.Drawing.Point(135, 11)
        Me.AyudaBotonNaranja.Name = "AyudaBotonNaranja"
        Me.AyudaBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.AyudaBotonNaranja.TabIndex = 12
        Me.AyudaBotonNaranja.Text = "Ayuda"
        Me.AyudaBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormGestorMonitorEntrega
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 548)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "FormGestorMonitorEntrega"
        Me.Text = "Gestión monitor de entrega"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.TellaNoEditorCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMonitorDeEntrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandaEstadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntregasTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEstadosCargados.ResumeLayout(False)
        Me.FiltrosFlowLayoutPanel.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.EstadoSeleccionTellaNoEditorCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpcionesSeleccionFlowLayoutPanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SalirBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents EnPreparacionBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents RefrescarBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents EntregasTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ComandaEstadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMonitorDeEntrega As CapaUtil.DsMonitorDeEntrega
    Friend WithEvents TellaNoEditorCombo1 As CapaUtil.TellaNoEditorCombo
    Friend WithEvents EstadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelEstadosCargados As System.Windows.Forms.Panel
    Friend WithEvents ScrollUpBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents ScrollDownBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerAvisos As System.Windows.Forms.Timer
    Friend WithEvents OpcionesSeleccionFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PreparadoBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents EntregadoBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents NumeroSeleccionLabel As CapaUtil.TellaNoLabelFit
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents EliminarBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents BtnAgrupar As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NuevoEstadoBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents EstadoSeleccionTellaNoEditorCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents FiltrosFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FiltroPreparacionBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents FiltroPreparadoBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents FiltroEntregadoBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents AyudaBotonNaranja As CapaRecursos.BotonNaranja
End Class
