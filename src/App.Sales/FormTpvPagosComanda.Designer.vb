<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTpvPagosComanda
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Pagos", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPago")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregado")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetaInfo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Origen")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago_Destino")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelPaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentsPanel = New System.Windows.Forms.Panel()
        Me.ValidatePaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPagos = New CapaUtil.TellaNoGrid()
        Me.PaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComandasDataSet = New CapaDatos.DsComandas()
        Me.TotalTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PendingTitleLabel = New System.Windows.Forms.Label()
        Me.PendingDetailLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalTitleLabel = New System.Windows.Forms.Label()
        Me.TotalDetailLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PaidDetailLabel = New CapaUtil.TellaNoLabelFormat()
        Me.WeblinkDetailPanel = New System.Windows.Forms.Panel()
        Me.WeblinkIdLabel = New System.Windows.Forms.Label()
        Me.WeblinkMarketNameLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodsPanel = New System.Windows.Forms.Panel()
        Me.PaymentMethod7Button = New Infragistics.Win.Misc.UltraButton()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethod6Button = New Infragistics.Win.Misc.UltraButton()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethod5Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod4Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod1Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod3Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod2Button = New Infragistics.Win.Misc.UltraButton()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.CustomerPanel = New System.Windows.Forms.Panel()
        Me.PointsTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AmountPointsLabel = New System.Windows.Forms.Label()
        Me.PointsLabel = New System.Windows.Forms.Label()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PaymentsPanel.SuspendLayout()
        CType(Me.GridPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TotalTableLayoutPanel.SuspendLayout()
        Me.WeblinkDetailPanel.SuspendLayout()
        Me.PaymentMethodsPanel.SuspendLayout()
        Me.CustomerPanel.SuspendLayout()
        Me.PointsTableLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 507)
        Me.PanelPie.Size = New System.Drawing.Size(935, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CustomerPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.PaymentMethodsPanel)
        Me.PanelPpal.Controls.Add(Me.PaymentsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(935, 576)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentMethodsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CustomerPanel, 0)
        '
        'ExitButton
        '
        Appearance4.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance4.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance4.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(420, 15)
        Me.ExitButton.Name = "BtnSalir"
        Appearance5.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance5.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance5.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(144, 41)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'CancelPaymentButton
        '
        Appearance1.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance1.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance1.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.CancelPaymentButton.Appearance = Appearance1
        Me.CancelPaymentButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelPaymentButton.ConHover = True
        Me.CancelPaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelPaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.CancelPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelPaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelPaymentButton.Image = Nothing
        Me.CancelPaymentButton.Location = New System.Drawing.Point(113, 149)
        Me.CancelPaymentButton.Name = "BtnCancelarPago"
        Appearance2.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance2.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance2.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.CancelPaymentButton.PressedAppearance = Appearance2
        Me.CancelPaymentButton.Size = New System.Drawing.Size(124, 41)
        Me.CancelPaymentButton.TabIndex = 424
        Me.CancelPaymentButton.Text = "Cancelar Pago"
        Me.CancelPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PaymentsPanel
        '
        Me.PaymentsPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentsPanel.BackColor = System.Drawing.Color.White
        Me.PaymentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsPanel.Controls.Add(Me.ValidatePaymentButton)
        Me.PaymentsPanel.Controls.Add(Me.CancelPaymentButton)
        Me.PaymentsPanel.Controls.Add(Me.GridPagos)
        Me.PaymentsPanel.Location = New System.Drawing.Point(381, 280)
        Me.PaymentsPanel.Name = "PanelPagos"
        Me.PaymentsPanel.Size = New System.Drawing.Size(544, 203)
        Me.PaymentsPanel.TabIndex = 73
        '
        'ValidatePaymentButton
        '
        Appearance3.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance3.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance3.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.ValidatePaymentButton.Appearance = Appearance3
        Me.ValidatePaymentButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValidatePaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.ValidatePaymentButton.ConHover = True
        Me.ValidatePaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ValidatePaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ValidatePaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidatePaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ValidatePaymentButton.Image = Nothing
        Me.ValidatePaymentButton.Location = New System.Drawing.Point(314, 149)
        Me.ValidatePaymentButton.Name = "BtnValidarPago"
        Appearance6.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance6.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance6.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.ValidatePaymentButton.PressedAppearance = Appearance6
        Me.ValidatePaymentButton.Size = New System.Drawing.Size(124, 41)
        Me.ValidatePaymentButton.TabIndex = 427
        Me.ValidatePaymentButton.Text = "Validar Pago"
        Me.ValidatePaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValidatePaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'GridPagos
        '
        Me.GridPagos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridPagos.ArribaAbajo = False
        Me.GridPagos.AsignarLayoutEdicion = False
        Me.GridPagos.AsignarLayoutLectura = False
        Me.GridPagos.BloquearEdicion = False
        Me.GridPagos.DataSource = Me.PaymentsBindingSource
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance18.FontData.SizeInPoints = 10.0!
        Me.GridPagos.DisplayLayout.Appearance = Appearance18
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn3.Header.VisiblePosition = 5
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn7.Width = 110
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn9.Header.VisiblePosition = 6
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn14.Header.VisiblePosition = 12
        UltraGridColumn15.Header.VisiblePosition = 13
        UltraGridColumn16.Header.VisiblePosition = 14
        UltraGridColumn17.Header.VisiblePosition = 15
        UltraGridColumn18.Header.VisiblePosition = 16
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.GridPagos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridPagos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridPagos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridPagos.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.GridPagos.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridPagos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.GridPagos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridPagos.DisplayLayout.GroupByBox.Hidden = True
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance21.BackColor2 = System.Drawing.SystemColors.Control
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridPagos.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
        Me.GridPagos.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPagos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridPagos.DisplayLayout.Override.ActiveCellAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.Khaki
        Me.GridPagos.DisplayLayout.Override.ActiveRowAppearance = Appearance23
        Me.GridPagos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridPagos.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridPagos.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridPagos.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridPagos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.[Dotted]
        Me.GridPagos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.[Dotted]
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Me.GridPagos.DisplayLayout.Override.CardAreaAppearance = Appearance24
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Appearance25.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridPagos.DisplayLayout.Override.CellAppearance = Appearance25
        Me.GridPagos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridPagos.DisplayLayout.Override.CellPadding = 0
        Appearance26.BackColor = System.Drawing.SystemColors.Control
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.GridPagos.DisplayLayout.Override.GroupByRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.Lavender
        Appearance27.BackColor2 = System.Drawing.Color.SlateGray
        Appearance27.ForeColor = System.Drawing.Color.Black
        Appearance27.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridPagos.DisplayLayout.Override.HeaderAppearance = Appearance27
        Me.GridPagos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance28.BackColor = System.Drawing.Color.AliceBlue
        Me.GridPagos.DisplayLayout.Override.RowAlternateAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.Lavender
        Appearance29.BorderColor = System.Drawing.Color.Black
        Me.GridPagos.DisplayLayout.Override.RowAppearance = Appearance29
        Me.GridPagos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridPagos.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridPagos.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridPagos.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridPagos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.GridPagos.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.GridPagos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridPagos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridPagos.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridPagos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridPagos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPagos.Location = New System.Drawing.Point(15, 12)
        Me.GridPagos.Name = "GridPagos"
        Me.GridPagos.Size = New System.Drawing.Size(515, 128)
        Me.GridPagos.TabIndex = 64
        '
        'PaymentsBindingSource
        '
        Me.PaymentsBindingSource.DataMember = "Comandas_Pagos"
        Me.PaymentsBindingSource.DataSource = Me.ComandasDataSet
        '
        'ComandasDataSet
        '
        Me.ComandasDataSet.DataSetName = "DsComandas"
        Me.ComandasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TotalTableLayoutPanel
        '
        Me.TotalTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.TotalTableLayoutPanel.ColumnCount = 2
        Me.TotalTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.0!))
        Me.TotalTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.0!))
        Me.TotalTableLayoutPanel.Controls.Add(Me.PendingTitleLabel, 0, 2)
        Me.TotalTableLayoutPanel.Controls.Add(Me.PendingDetailLabel, 0, 2)
        Me.TotalTableLayoutPanel.Controls.Add(Me.TotalTitleLabel, 0, 0)
        Me.TotalTableLayoutPanel.Controls.Add(Me.TotalDetailLabel, 1, 0)
        Me.TotalTableLayoutPanel.Controls.Add(Me.Label6, 0, 1)
        Me.TotalTableLayoutPanel.Controls.Add(Me.PaidDetailLabel, 1, 1)
        Me.TotalTableLayoutPanel.Location = New System.Drawing.Point(13, 12)
        Me.TotalTableLayoutPanel.Name = "TableLayoutPanelTotal"
        Me.TotalTableLayoutPanel.RowCount = 3
        Me.TotalTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TotalTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TotalTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TotalTableLayoutPanel.Size = New System.Drawing.Size(201, 69)
        Me.TotalTableLayoutPanel.TabIndex = 426
        '
        'PendingTitleLabel
        '
        Me.PendingTitleLabel.AutoSize = True
        Me.PendingTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.PendingTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PendingTitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PendingTitleLabel.Location = New System.Drawing.Point(3, 47)
        Me.PendingTitleLabel.Name = "Label7"
        Me.PendingTitleLabel.Size = New System.Drawing.Size(63, 15)
        Me.PendingTitleLabel.TabIndex = 86
        Me.PendingTitleLabel.Text = "Pendiente"
        '
        'PendingDetailLabel
        '
        Me.PendingDetailLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PendingDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.PendingDetailLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PendingDetailLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PendingDetailLabel.Location = New System.Drawing.Point(121, 47)
        Me.PendingDetailLabel.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Me.PendingDetailLabel.Name = "LblDetallePendiente"
        Me.PendingDetailLabel.Size = New System.Drawing.Size(74, 15)
        Me.PendingDetailLabel.TabIndex = 85
        Me.PendingDetailLabel.Text = "888,88 €"
        Me.PendingDetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingDetailLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.PendingDetailLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingDetailLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PendingDetailLabel.VerMoneda = True
        '
        'TotalTitleLabel
        '
        Me.TotalTitleLabel.AutoSize = True
        Me.TotalTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalTitleLabel.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.TotalTitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalTitleLabel.Location = New System.Drawing.Point(3, 0)
        Me.TotalTitleLabel.Name = "Label5"
        Me.TotalTitleLabel.Size = New System.Drawing.Size(69, 21)
        Me.TotalTitleLabel.TabIndex = 41
        Me.TotalTitleLabel.Text = "TOTAL"
        '
        'TotalDetailLabel
        '
        Me.TotalDetailLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalDetailLabel.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.TotalDetailLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalDetailLabel.Location = New System.Drawing.Point(108, 0)
        Me.TotalDetailLabel.Name = "LblDetalleTotal"
        Me.TotalDetailLabel.Size = New System.Drawing.Size(90, 21)
        Me.TotalDetailLabel.TabIndex = 42
        Me.TotalDetailLabel.Text = "8888,88 €"
        Me.TotalDetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalDetailLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.TotalDetailLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalDetailLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalDetailLabel.VerMoneda = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 15)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Pagado"
        '
        'PaidDetailLabel
        '
        Me.PaidDetailLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaidDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.PaidDetailLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaidDetailLabel.ForeColor = System.Drawing.Color.Black
        Me.PaidDetailLabel.Location = New System.Drawing.Point(109, 27)
        Me.PaidDetailLabel.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Me.PaidDetailLabel.Name = "LblDetallePagado"
        Me.PaidDetailLabel.Size = New System.Drawing.Size(86, 15)
        Me.PaidDetailLabel.TabIndex = 84
        Me.PaidDetailLabel.Text = "888,88 €"
        Me.PaidDetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidDetailLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.PaidDetailLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaidDetailLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PaidDetailLabel.VerMoneda = True
        '
        'WeblinkDetailPanel
        '
        Me.WeblinkDetailPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkDetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WeblinkDetailPanel.Controls.Add(Me.WeblinkIdLabel)
        Me.WeblinkDetailPanel.Controls.Add(Me.WeblinkMarketNameLabel)
        Me.WeblinkDetailPanel.Location = New System.Drawing.Point(13, 212)
        Me.WeblinkDetailPanel.Name = "PanelDetalleWeblink"
        Me.WeblinkDetailPanel.Size = New System.Drawing.Size(201, 39)
        Me.WeblinkDetailPanel.TabIndex = 425
        '
        'WeblinkIdLabel
        '
        Me.WeblinkIdLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkIdLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.WeblinkIdLabel.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.WeblinkIdLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.WeblinkIdLabel.Location = New System.Drawing.Point(-1, 19)
        Me.WeblinkIdLabel.Name = "LblDetalleWeblinkId"
        Me.WeblinkIdLabel.Size = New System.Drawing.Size(200, 18)
        Me.WeblinkIdLabel.TabIndex = 49
        Me.WeblinkIdLabel.Text = "6WKJ4H3F6"
        Me.WeblinkIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeblinkMarketNameLabel
        '
        Me.WeblinkMarketNameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkMarketNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.WeblinkMarketNameLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.WeblinkMarketNameLabel.ForeColor = System.Drawing.Color.White
        Me.WeblinkMarketNameLabel.Location = New System.Drawing.Point(-1, 0)
        Me.WeblinkMarketNameLabel.Name = "LblDetalleWeblinkMarketName"
        Me.WeblinkMarketNameLabel.Size = New System.Drawing.Size(200, 18)
        Me.WeblinkMarketNameLabel.TabIndex = 48
        Me.WeblinkMarketNameLabel.Text = "JustEat"
        Me.WeblinkMarketNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodsPanel
        '
        Me.PaymentMethodsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PaymentMethodsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentMethodsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod7Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.NextButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod6Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PreviousButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod5Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod4Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod1Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod3Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod2Button)
        Me.PaymentMethodsPanel.Location = New System.Drawing.Point(12, 14)
        Me.PaymentMethodsPanel.Name = "PanelFormasPago"
        Me.PaymentMethodsPanel.Size = New System.Drawing.Size(361, 469)
        Me.PaymentMethodsPanel.TabIndex = 74
        '
        'PaymentMethod7Button
        '
        Me.PaymentMethod7Button.AcceptsFocus = False
        Me.PaymentMethod7Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod7Button.Appearance = Appearance13
        Me.PaymentMethod7Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod7Button.Location = New System.Drawing.Point(8, 406)
        Me.PaymentMethod7Button.Name = "BtnFP7"
        Me.PaymentMethod7Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod7Button.TabIndex = 66
        Me.PaymentMethod7Button.Text = "UltraButton7"
        '
        'NextButton
        '
        Appearance10.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance10.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance10.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.NextButton.Appearance = Appearance10
        Me.NextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(306, 409)
        Me.NextButton.Name = "BtnSiguiente"
        Appearance11.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance11.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance11.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.NextButton.PressedAppearance = Appearance11
        Me.NextButton.Size = New System.Drawing.Size(47, 43)
        Me.NextButton.TabIndex = 56
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'PaymentMethod6Button
        '
        Me.PaymentMethod6Button.AcceptsFocus = False
        Me.PaymentMethod6Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod6Button.Appearance = Appearance14
        Me.PaymentMethod6Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod6Button.Location = New System.Drawing.Point(8, 341)
        Me.PaymentMethod6Button.Name = "BtnFP6"
        Me.PaymentMethod6Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod6Button.TabIndex = 65
        Me.PaymentMethod6Button.Text = "UltraButton6"
        '
        'PreviousButton
        '
        Appearance7.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance7.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance7.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.PreviousButton.Appearance = Appearance7
        Me.PreviousButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(306, 18)
        Me.PreviousButton.Name = "BtnAnterior"
        Appearance8.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance8.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance8.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.PreviousButton.PressedAppearance = Appearance8
        Me.PreviousButton.Size = New System.Drawing.Size(47, 43)
        Me.PreviousButton.TabIndex = 55
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'PaymentMethod5Button
        '
        Me.PaymentMethod5Button.AcceptsFocus = False
        Me.PaymentMethod5Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod5Button.Appearance = Appearance15
        Me.PaymentMethod5Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod5Button.Location = New System.Drawing.Point(8, 276)
        Me.PaymentMethod5Button.Name = "BtnFP5"
        Me.PaymentMethod5Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod5Button.TabIndex = 64
        Me.PaymentMethod5Button.Text = "UltraButton5"
        '
        'PaymentMethod4Button
        '
        Me.PaymentMethod4Button.AcceptsFocus = False
        Me.PaymentMethod4Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod4Button.Appearance = Appearance16
        Me.PaymentMethod4Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod4Button.Location = New System.Drawing.Point(8, 211)
        Me.PaymentMethod4Button.Name = "BtnFP4"
        Me.PaymentMethod4Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod4Button.TabIndex = 63
        Me.PaymentMethod4Button.Text = "UltraButton4"
        '
        'PaymentMethod1Button
        '
        Me.PaymentMethod1Button.AcceptsFocus = False
        Me.PaymentMethod1Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod1Button.Appearance = Appearance17
        Me.PaymentMethod1Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod1Button.Location = New System.Drawing.Point(8, 16)
        Me.PaymentMethod1Button.Name = "BtnFP1"
        Me.PaymentMethod1Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod1Button.TabIndex = 60
        Me.PaymentMethod1Button.Text = "FP1"
        '
        'PaymentMethod3Button
        '
        Me.PaymentMethod3Button.AcceptsFocus = False
        Me.PaymentMethod3Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod3Button.Appearance = Appearance12
        Me.PaymentMethod3Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod3Button.Location = New System.Drawing.Point(8, 146)
        Me.PaymentMethod3Button.Name = "BtnFP3"
        Me.PaymentMethod3Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod3Button.TabIndex = 62
        Me.PaymentMethod3Button.Text = "UltraButton3"
        '
        'PaymentMethod2Button
        '
        Me.PaymentMethod2Button.AcceptsFocus = False
        Me.PaymentMethod2Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod2Button.Appearance = Appearance9
        Me.PaymentMethod2Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod2Button.Location = New System.Drawing.Point(8, 81)
        Me.PaymentMethod2Button.Name = "BtnFP2"
        Me.PaymentMethod2Button.Size = New System.Drawing.Size(292, 45)
        Me.PaymentMethod2Button.TabIndex = 61
        Me.PaymentMethod2Button.Text = "UltraButton2"
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.White
        Me.Calculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(381, 14)
        Me.Calculator.MargenDer = 5
        Me.Calculator.MargenInf = 5
        Me.Calculator.MargenIzq = 5
        Me.Calculator.MargenSup = 5
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(307, 262)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'CustomerPanel
        '
        Me.CustomerPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerPanel.BackColor = System.Drawing.Color.White
        Me.CustomerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerPanel.Controls.Add(Me.PointsTableLayoutPanel)
        Me.CustomerPanel.Controls.Add(Me.TotalTableLayoutPanel)
        Me.CustomerPanel.Controls.Add(Me.WeblinkDetailPanel)
        Me.CustomerPanel.Location = New System.Drawing.Point(697, 15)
        Me.CustomerPanel.Name = "Panel1"
        Me.CustomerPanel.Size = New System.Drawing.Size(228, 262)
        Me.CustomerPanel.TabIndex = 427
        '
        'PointsTableLayoutPanel
        '
        Me.PointsTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PointsTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.PointsTableLayoutPanel.ColumnCount = 1
        Me.PointsTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PointsTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PointsTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PointsTableLayoutPanel.Controls.Add(Me.AmountPointsLabel, 0, 2)
        Me.PointsTableLayoutPanel.Controls.Add(Me.PointsLabel, 0, 1)
        Me.PointsTableLayoutPanel.Controls.Add(Me.CustomerNameLabel, 0, 0)
        Me.PointsTableLayoutPanel.Location = New System.Drawing.Point(13, 91)
        Me.PointsTableLayoutPanel.Name = "PanelPuntos"
        Me.PointsTableLayoutPanel.RowCount = 3
        Me.PointsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.PointsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.PointsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.PointsTableLayoutPanel.Size = New System.Drawing.Size(201, 59)
        Me.PointsTableLayoutPanel.TabIndex = 428
        '
        'AmountPointsLabel
        '
        Me.AmountPointsLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountPointsLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmountPointsLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountPointsLabel.ForeColor = System.Drawing.Color.Black
        Me.AmountPointsLabel.Location = New System.Drawing.Point(3, 36)
        Me.AmountPointsLabel.Name = "LblImpPts"
        Me.AmountPointsLabel.Size = New System.Drawing.Size(195, 23)
        Me.AmountPointsLabel.TabIndex = 64
        Me.AmountPointsLabel.Text = "Importe: 325.25 €"
        Me.AmountPointsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PointsLabel
        '
        Me.PointsLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsLabel.ForeColor = System.Drawing.Color.Black
        Me.PointsLabel.Location = New System.Drawing.Point(3, 18)
        Me.PointsLabel.Name = "LblPts"
        Me.PointsLabel.Size = New System.Drawing.Size(195, 18)
        Me.PointsLabel.TabIndex = 63
        Me.PointsLabel.Text = "Puntos: 1563.52"
        Me.PointsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CustomerNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.ForeColor = System.Drawing.Color.Black
        Me.CustomerNameLabel.Location = New System.Drawing.Point(3, 0)
        Me.CustomerNameLabel.Name = "LblNomCli"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(195, 18)
        Me.CustomerNameLabel.TabIndex = 62
        Me.CustomerNameLabel.Text = "PEPITO LOS PALOTES GARCIA"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvPagosComanda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 576)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvPagosComanda"
        Me.ShowInTaskbar = False
        Me.Text = "PAGOS DE LA MESA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PaymentsPanel.ResumeLayout(False)
        CType(Me.GridPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TotalTableLayoutPanel.ResumeLayout(False)
        Me.TotalTableLayoutPanel.PerformLayout()
        Me.WeblinkDetailPanel.ResumeLayout(False)
        Me.PaymentMethodsPanel.ResumeLayout(False)
        Me.CustomerPanel.ResumeLayout(False)
        Me.PointsTableLayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentsPanel As System.Windows.Forms.Panel
    Friend WithEvents GridPagos As CapaUtil.TellaNoGrid
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComandasDataSet As CapaDatos.DsComandas
    Friend WithEvents CancelPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WeblinkDetailPanel As System.Windows.Forms.Panel
    Friend WithEvents WeblinkIdLabel As System.Windows.Forms.Label
    Friend WithEvents WeblinkMarketNameLabel As System.Windows.Forms.Label
    Friend WithEvents TotalTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TotalTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TotalDetailLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PaidDetailLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PendingDetailLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ValidatePaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethodsPanel As Panel
    Friend WithEvents PaymentMethod7Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethod6Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethod5Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod4Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod1Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod3Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod2Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents CustomerPanel As Panel
    Friend WithEvents PointsTableLayoutPanel As TableLayoutPanel
    Friend WithEvents AmountPointsLabel As Label
    Friend WithEvents PointsLabel As Label
    Friend WithEvents CustomerNameLabel As Label
End Class
