<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardMovementsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PanelGrid = New System.Windows.Forms.Panel()
        Me.ButtonEnd = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonDown = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonUp = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonHome = New CapaUtil.TellaNoBotonSinFoco()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ButtonExit = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelTotals = New System.Windows.Forms.Panel()
        Me.LabelExpired = New CapaUtil.TellaNoLabelParpadeo()
        Me.LabelStatus = New CapaUtil.TellaNoLabelParpadeo()
        Me.LabelBalance = New CapaUtil.TellaNoLabelFormat()
        Me.LabelSales = New CapaUtil.TellaNoLabelFormat()
        Me.LabelLoads = New CapaUtil.TellaNoLabelFormat()
        Me.LabelCurrentBalance = New System.Windows.Forms.Label()
        Me.LabelTotalSales = New System.Windows.Forms.Label()
        Me.LabelTotalLoads = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout
        Me.PanelPpal.SuspendLayout
        Me.PanelGrid.SuspendLayout
        CType(Me.Grid,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelTotals.SuspendLayout
        Me.SuspendLayout
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonExit)
        Me.PanelPie.Location = New System.Drawing.Point(0, 558)
        Me.PanelPie.Size = New System.Drawing.Size(938, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelTotals)
        Me.PanelPpal.Controls.Add(Me.PanelGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(938, 627)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelTotals, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelGrid
        '
        Me.PanelGrid.BackColor = System.Drawing.Color.White
        Me.PanelGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGrid.Controls.Add(Me.ButtonEnd)
        Me.PanelGrid.Controls.Add(Me.ButtonDown)
        Me.PanelGrid.Controls.Add(Me.ButtonUp)
        Me.PanelGrid.Controls.Add(Me.ButtonHome)
        Me.PanelGrid.Controls.Add(Me.Grid)
        Me.PanelGrid.Location = New System.Drawing.Point(9, 10)
        Me.PanelGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelGrid.Name = "Panel4"
        Me.PanelGrid.Size = New System.Drawing.Size(920, 460)
        Me.PanelGrid.TabIndex = 35
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonEnd.Appearance = Appearance11
        Me.ButtonEnd.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEnd.ConHover = true
        Me.ButtonEnd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonEnd.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.ButtonEnd.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonEnd.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.ButtonEnd.Image = Nothing
        Me.ButtonEnd.Location = New System.Drawing.Point(851, 388)
        Me.ButtonEnd.Name = "BtnFin"
        Me.ButtonEnd.PressedAppearance = Appearance11
        Me.ButtonEnd.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEnd.TabIndex = 62
        Me.ButtonEnd.Text = Nothing
        Me.ButtonEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonEnd.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'ButtonDown
        '
        Me.ButtonDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonDown.Appearance = Appearance12
        Me.ButtonDown.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDown.ConHover = true
        Me.ButtonDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonDown.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.ButtonDown.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonDown.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.ButtonDown.Image = Nothing
        Me.ButtonDown.Location = New System.Drawing.Point(851, 316)
        Me.ButtonDown.Name = "BtnDown"
        Me.ButtonDown.PressedAppearance = Appearance12
        Me.ButtonDown.Size = New System.Drawing.Size(54, 54)
        Me.ButtonDown.TabIndex = 61
        Me.ButtonDown.Text = Nothing
        Me.ButtonDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ButtonUp
        '
        Me.ButtonUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonUp.Appearance = Appearance13
        Me.ButtonUp.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUp.ConHover = true
        Me.ButtonUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.ButtonUp.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonUp.Image = Nothing
        Me.ButtonUp.Location = New System.Drawing.Point(851, 86)
        Me.ButtonUp.Name = "BtnUp"
        Me.ButtonUp.PressedAppearance = Appearance13
        Me.ButtonUp.Size = New System.Drawing.Size(54, 54)
        Me.ButtonUp.TabIndex = 60
        Me.ButtonUp.Text = Nothing
        Me.ButtonUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonHome
        '
        Me.ButtonHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonHome.Appearance = Appearance14
        Me.ButtonHome.BackColor = System.Drawing.Color.Transparent
        Me.ButtonHome.ConHover = true
        Me.ButtonHome.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonHome.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.ButtonHome.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonHome.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.ButtonHome.Image = Nothing
        Me.ButtonHome.Location = New System.Drawing.Point(851, 14)
        Me.ButtonHome.Name = "BtnInicio"
        Me.ButtonHome.PressedAppearance = Appearance14
        Me.ButtonHome.Size = New System.Drawing.Size(54, 54)
        Me.ButtonHome.TabIndex = 59
        Me.ButtonHome.Text = Nothing
        Me.ButtonHome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonHome.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'Grid
        '
        Me.Grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Grid.ArribaAbajo = false
        Me.Grid.AsignarLayoutEdicion = false
        Me.Grid.AsignarLayoutLectura = false
        Me.Grid.BloquearEdicion = false
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.Grid.DisplayLayout.Appearance = Appearance39
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = true
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1
        Me.Grid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.GroupByBox.Hidden = true
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance32.BackColor2 = System.Drawing.SystemColors.Control
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.PromptAppearance = Appearance32
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.DisplayLayout.Override.ActiveCellAppearance = Appearance50
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.Grid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Appearance4.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid.DisplayLayout.Override.CellAppearance = Appearance4
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid.DisplayLayout.Override.CellPadding = 0
        Appearance3.BackColor = System.Drawing.SystemColors.Control
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.GroupByRowAppearance = Appearance3
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Grid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance52.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance52
        Appearance16.BackColor = System.Drawing.Color.Lavender
        Appearance16.BorderColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance16
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Grid.Location = New System.Drawing.Point(13, 14)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(819, 428)
        Me.Grid.TabIndex = 53
        Me.Grid.Text = "UltraGrid1"
        '
        'ButtonExit
        '
        Me.ButtonExit.Appearance = Appearance19
        Me.ButtonExit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonExit.ConHover = true
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ButtonExit.Image = Nothing
        Me.ButtonExit.Location = New System.Drawing.Point(400, 16)
        Me.ButtonExit.Name = "BtnSalir"
        Me.ButtonExit.PressedAppearance = Appearance19
        Me.ButtonExit.Size = New System.Drawing.Size(137, 35)
        Me.ButtonExit.TabIndex = 64
        Me.ButtonExit.Text = "Salir"
        Me.ButtonExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PanelTotals
        '
        Me.PanelTotals.BackColor = System.Drawing.Color.White
        Me.PanelTotals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTotals.Controls.Add(Me.LabelExpired)
        Me.PanelTotals.Controls.Add(Me.LabelStatus)
        Me.PanelTotals.Controls.Add(Me.LabelBalance)
        Me.PanelTotals.Controls.Add(Me.LabelSales)
        Me.PanelTotals.Controls.Add(Me.LabelLoads)
        Me.PanelTotals.Controls.Add(Me.LabelCurrentBalance)
        Me.PanelTotals.Controls.Add(Me.LabelTotalSales)
        Me.PanelTotals.Controls.Add(Me.LabelTotalLoads)
        Me.PanelTotals.Location = New System.Drawing.Point(9, 480)
        Me.PanelTotals.Name = "Panel1"
        Me.PanelTotals.Size = New System.Drawing.Size(920, 71)
        Me.PanelTotals.TabIndex = 65
        '
        'LabelExpired
        '
        Me.LabelExpired.Activo = false
        Me.LabelExpired.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelExpired.BackColor = System.Drawing.Color.Red
        Me.LabelExpired.BackColor1 = System.Drawing.Color.Red
        Me.LabelExpired.BackColor2 = System.Drawing.Color.Red
        Me.LabelExpired.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExpired.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelExpired.ForeColor = System.Drawing.Color.White
        Me.LabelExpired.ForeColor1 = System.Drawing.Color.White
        Me.LabelExpired.ForeColor2 = System.Drawing.Color.Red
        Me.LabelExpired.Intervalo = 500
        Me.LabelExpired.Location = New System.Drawing.Point(757, 39)
        Me.LabelExpired.Name = "LblCaducada"
        Me.LabelExpired.Size = New System.Drawing.Size(148, 23)
        Me.LabelExpired.TabIndex = 135
        Me.LabelExpired.Text = "CADUCADA"
        Me.LabelExpired.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExpired.Visible = false
        '
        'LabelStatus
        '
        Me.LabelStatus.Activo = false
        Me.LabelStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelStatus.BackColor = System.Drawing.Color.Red
        Me.LabelStatus.BackColor1 = System.Drawing.Color.Red
        Me.LabelStatus.BackColor2 = System.Drawing.Color.Red
        Me.LabelStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelStatus.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelStatus.ForeColor = System.Drawing.Color.White
        Me.LabelStatus.ForeColor1 = System.Drawing.Color.White
        Me.LabelStatus.ForeColor2 = System.Drawing.Color.Red
        Me.LabelStatus.Intervalo = 500
        Me.LabelStatus.Location = New System.Drawing.Point(757, 8)
        Me.LabelStatus.Name = "LblEstado"
        Me.LabelStatus.Size = New System.Drawing.Size(148, 23)
        Me.LabelStatus.TabIndex = 134
        Me.LabelStatus.Text = "BLOQUEADA"
        Me.LabelStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelStatus.Visible = false
        '
        'LabelBalance
        '
        Me.LabelBalance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBalance.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelBalance.Location = New System.Drawing.Point(606, 23)
        Me.LabelBalance.Name = "LblSaldo"
        Me.LabelBalance.Size = New System.Drawing.Size(86, 23)
        Me.LabelBalance.TabIndex = 13
        Me.LabelBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelBalance.Value = Nothing
        Me.LabelBalance.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelBalance.VerFechaLimite = New Date(0L)
        '
        'LabelSales
        '
        Me.LabelSales.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSales.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelSales.Location = New System.Drawing.Point(367, 23)
        Me.LabelSales.Name = "LblVentas"
        Me.LabelSales.Size = New System.Drawing.Size(86, 23)
        Me.LabelSales.TabIndex = 12
        Me.LabelSales.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelSales.Value = Nothing
        Me.LabelSales.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelSales.VerFechaLimite = New Date(0L)
        '
        'LabelLoads
        '
        Me.LabelLoads.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelLoads.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLoads.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelLoads.Location = New System.Drawing.Point(139, 23)
        Me.LabelLoads.Name = "LblCargas"
        Me.LabelLoads.Size = New System.Drawing.Size(86, 23)
        Me.LabelLoads.TabIndex = 11
        Me.LabelLoads.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelLoads.Value = Nothing
        Me.LabelLoads.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelLoads.VerFechaLimite = New Date(0L)
        '
        'LabelCurrentBalance
        '
        Me.LabelCurrentBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCurrentBalance.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelCurrentBalance.Location = New System.Drawing.Point(480, 23)
        Me.LabelCurrentBalance.Name = "Lbl3"
        Me.LabelCurrentBalance.Size = New System.Drawing.Size(120, 23)
        Me.LabelCurrentBalance.TabIndex = 10
        Me.LabelCurrentBalance.Text = "SALDO ACTUAL"
        Me.LabelCurrentBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotalSales
        '
        Me.LabelTotalSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotalSales.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelTotalSales.Location = New System.Drawing.Point(241, 23)
        Me.LabelTotalSales.Name = "Lbl2"
        Me.LabelTotalSales.Size = New System.Drawing.Size(120, 23)
        Me.LabelTotalSales.TabIndex = 9
        Me.LabelTotalSales.Text = "TOTAL VENTAS"
        Me.LabelTotalSales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotalLoads
        '
        Me.LabelTotalLoads.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotalLoads.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelTotalLoads.Location = New System.Drawing.Point(13, 23)
        Me.LabelTotalLoads.Name = "Lbl1"
        Me.LabelTotalLoads.Size = New System.Drawing.Size(120, 23)
        Me.LabelTotalLoads.TabIndex = 8
        Me.LabelTotalLoads.Text = "TOTAL RECARGAS"
        Me.LabelTotalLoads.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CardMovementsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(938, 627)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = true
        Me.Name = "FormTpvTarjetasMovimientos"
        Me.ShowInTaskbar = false
        Me.Text = "CONSULTA DE MOVIMIENTOS DE TARJETAS"
        Me.PanelPie.ResumeLayout(false)
        Me.PanelPpal.ResumeLayout(false)
        Me.PanelGrid.ResumeLayout(false)
        CType(Me.Grid,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelTotals.ResumeLayout(false)
        Me.ResumeLayout(false)

    End Sub
    Friend WithEvents PanelGrid As System.Windows.Forms.Panel
    Friend WithEvents ButtonEnd As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonHome As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents ButtonExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelTotals As System.Windows.Forms.Panel
    Friend WithEvents LabelBalance As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelSales As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelLoads As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelCurrentBalance As System.Windows.Forms.Label
    Friend WithEvents LabelTotalSales As System.Windows.Forms.Label
    Friend WithEvents LabelTotalLoads As System.Windows.Forms.Label
    Friend WithEvents LabelExpired As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents LabelStatus As CapaUtil.TellaNoLabelParpadeo
End Class
