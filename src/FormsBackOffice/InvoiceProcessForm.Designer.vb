<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceProcessForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTLotesSeleccion", -1)
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Caducidad")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Envasado")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OperationDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.OperationDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GridSeries = New CapaUtil.TellaNoGrid()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.SendPendingPdfCheckBox = New System.Windows.Forms.CheckBox()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IssueDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InvoiceNumberTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PrintInvoicesCheckBox = New System.Windows.Forms.CheckBox()
        Me.InvoiceDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DestinationSeriesDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.DestinationSeriesTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalClientDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientLabel = New System.Windows.Forms.Label()
        Me.RespectMinimumCheckBox = New System.Windows.Forms.CheckBox()
        Me.FinalDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InitialDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ErrorPanel = New System.Windows.Forms.Panel()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EscapeExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorTitleLabel = New System.Windows.Forms.Label()
        Me.ErrorLogTextBox = New System.Windows.Forms.TextBox()
        Me.InvoicePrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSeries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.IssueDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumberTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DestinationSeriesTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ErrorPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(648, 661)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.OperationDateEditor)
        Me.Panel1.Controls.Add(Me.OperationDateSearchButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GridSeries)
        Me.Panel1.Controls.Add(Me.SeriesLabel)
        Me.Panel1.Controls.Add(Me.SendPendingPdfCheckBox)
        Me.Panel1.Controls.Add(Me.ButtonPanel)
        Me.Panel1.Controls.Add(Me.IssueDateEditor)
        Me.Panel1.Controls.Add(Me.FinalDateEditor)
        Me.Panel1.Controls.Add(Me.InitialDateEditor)
        Me.Panel1.Controls.Add(Me.InvoiceNumberTextBox)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.PrintInvoicesCheckBox)
        Me.Panel1.Controls.Add(Me.InvoiceDateSearchButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.FinalClientTextBox)
        Me.Panel1.Controls.Add(Me.InitialClientTextBox)
        Me.Panel1.Controls.Add(Me.FinalClientSearchButton)
        Me.Panel1.Controls.Add(Me.FinalClientDescriptionLabel)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.InitialClientSearchButton)
        Me.Panel1.Controls.Add(Me.InitialClientDescriptionLabel)
        Me.Panel1.Controls.Add(Me.InitialClientLabel)
        Me.Panel1.Controls.Add(Me.RespectMinimumCheckBox)
        Me.Panel1.Controls.Add(Me.FinalDateSearchButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.InitialDateSearchButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 650)
        Me.Panel1.TabIndex = 22
        '
        'OperationDateEditor
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorDisabled = System.Drawing.Color.White
        Me.OperationDateEditor.Appearance = Appearance19
        Me.OperationDateEditor.DataFilter = FiltroGridFecha4
        Me.OperationDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OperationDateEditor.Location = New System.Drawing.Point(450, 489)
        Me.OperationDateEditor.Name = "FechaOperacion"
        Me.OperationDateEditor.Size = New System.Drawing.Size(101, 22)
        Me.OperationDateEditor.TabIndex = 127
        '
        'OperationDateSearchButton
        '
        Me.OperationDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.OperationDateSearchButton.CausesValidation = False
        Me.OperationDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationDateSearchButton.Location = New System.Drawing.Point(557, 489)
        Me.OperationDateSearchButton.Name = "BuscarFecha4"
        Me.OperationDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.OperationDateSearchButton.TabIndex = 126
        Me.OperationDateSearchButton.TabStop = False
        Me.OperationDateSearchButton.Text = ". . ."
        Me.OperationDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(325, 489)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 23)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Fecha Operación"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridSeries
        '
        Me.GridSeries.ArribaAbajo = False
        Me.GridSeries.AsignarLayoutEdicion = True
        Me.GridSeries.AsignarLayoutLectura = False
        Me.GridSeries.BloquearEdicion = False
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridSeries.DisplayLayout.Appearance = Appearance20
        UltraGridColumn47.Header.VisiblePosition = 0
        UltraGridColumn48.Header.VisiblePosition = 1
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn50.Header.VisiblePosition = 3
        UltraGridColumn51.Header.VisiblePosition = 4
        UltraGridColumn1.Header.VisiblePosition = 5
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn1})
        Me.GridSeries.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridSeries.DisplayLayout.MaxColScrollRegions = 1
        Me.GridSeries.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.GridSeries.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridSeries.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridSeries.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridSeries.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridSeries.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridSeries.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance11
        Me.GridSeries.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.GridSeries.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GridSeries.Location = New System.Drawing.Point(12, 147)
        Me.GridSeries.Name = "GridSeries"
        Me.GridSeries.Size = New System.Drawing.Size(602, 209)
        Me.GridSeries.TabIndex = 124
        '
        'SeriesLabel
        '
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(9, 123)
        Me.SeriesLabel.Name = "Label9"
        Me.SeriesLabel.Size = New System.Drawing.Size(107, 23)
        Me.SeriesLabel.TabIndex = 123
        Me.SeriesLabel.Text = "Series a Facturar"
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SendPendingPdfCheckBox
        '
        Me.SendPendingPdfCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SendPendingPdfCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendPendingPdfCheckBox.Location = New System.Drawing.Point(12, 527)
        Me.SendPendingPdfCheckBox.Name = "OpcionEnvioPendiente"
        Me.SendPendingPdfCheckBox.Size = New System.Drawing.Size(223, 19)
        Me.SendPendingPdfCheckBox.TabIndex = 117
        Me.SendPendingPdfCheckBox.Text = "Generar Envío Pdf Pendiente"
        Me.SendPendingPdfCheckBox.UseVisualStyleBackColor = True
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.HelpButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Controls.Add(Me.InvoiceButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(-1, 567)
        Me.ButtonPanel.Name = "Panel4"
        Me.ButtonPanel.Size = New System.Drawing.Size(632, 74)
        Me.ButtonPanel.TabIndex = 116
        '
        'HelpButton
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.SizeInPoints = 14.0!
        Me.HelpButton.Appearance = Appearance12
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(256, 21)
        Me.HelpButton.Name = "Ayuda"
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.HelpButton.PressedAppearance = Appearance12
        Me.HelpButton.Size = New System.Drawing.Size(116, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.SizeInPoints = 14.0!
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(33, 21)
        Me.ExitButton.Name = "Salir"
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(116, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'InvoiceButton
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.SizeInPoints = 14.0!
        Me.InvoiceButton.Appearance = Appearance14
        Me.InvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceButton.ConHover = True
        Me.InvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.InvoiceButton.Image = Nothing
        Me.InvoiceButton.Location = New System.Drawing.Point(474, 21)
        Me.InvoiceButton.Name = "Facturar"
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.InvoiceButton.PressedAppearance = Appearance14
        Me.InvoiceButton.Size = New System.Drawing.Size(126, 33)
        Me.InvoiceButton.TabIndex = 96
        Me.InvoiceButton.Text = "Facturar"
        Me.InvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'IssueDateEditor
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColorDisabled = System.Drawing.Color.White
        Me.IssueDateEditor.Appearance = Appearance16
        Me.IssueDateEditor.DataFilter = FiltroGridFecha1
        Me.IssueDateEditor.Enabled = False
        Me.IssueDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IssueDateEditor.Location = New System.Drawing.Point(450, 453)
        Me.IssueDateEditor.Name = "FechaExpedicion"
        Me.IssueDateEditor.Size = New System.Drawing.Size(101, 22)
        Me.IssueDateEditor.TabIndex = 115
        '
        'FinalDateEditor
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance17
        Me.FinalDateEditor.DataFilter = FiltroGridFecha
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FinalDateEditor.Location = New System.Drawing.Point(461, 19)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 114
        '
        'InitialDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance1
        Me.InitialDateEditor.DataFilter = FiltroGridFecha3
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InitialDateEditor.Location = New System.Drawing.Point(122, 20)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(104, 22)
        Me.InitialDateEditor.TabIndex = 113
        '
        'InvoiceNumberTextBox
        '
        Me.InvoiceNumberTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberTextBox.Location = New System.Drawing.Point(450, 525)
        Me.InvoiceNumberTextBox.MaxLength = 6
        Me.InvoiceNumberTextBox.Name = "NumeroFactura"
        Me.InvoiceNumberTextBox.Size = New System.Drawing.Size(101, 22)
        Me.InvoiceNumberTextBox.TabIndex = 111
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(325, 524)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 23)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "Número Factura"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintInvoicesCheckBox
        '
        Me.PrintInvoicesCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintInvoicesCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintInvoicesCheckBox.Location = New System.Drawing.Point(12, 492)
        Me.PrintInvoicesCheckBox.Name = "OpcionImprimir"
        Me.PrintInvoicesCheckBox.Size = New System.Drawing.Size(223, 19)
        Me.PrintInvoicesCheckBox.TabIndex = 78
        Me.PrintInvoicesCheckBox.Text = "Imprimir Facturas"
        Me.PrintInvoicesCheckBox.UseVisualStyleBackColor = True
        '
        'InvoiceDateSearchButton
        '
        Me.InvoiceDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceDateSearchButton.CausesValidation = False
        Me.InvoiceDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateSearchButton.Location = New System.Drawing.Point(557, 453)
        Me.InvoiceDateSearchButton.Name = "BuscarFecha3"
        Me.InvoiceDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.InvoiceDateSearchButton.TabIndex = 106
        Me.InvoiceDateSearchButton.TabStop = False
        Me.InvoiceDateSearchButton.Text = ". . ."
        Me.InvoiceDateSearchButton.UseVisualStyleBackColor = True
        Me.InvoiceDateSearchButton.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(325, 453)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Fecha Factura"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.DestinationSeriesDescriptionLabel)
        Me.GroupBox3.Controls.Add(Me.SearchSeriesButton)
        Me.GroupBox3.Controls.Add(Me.DestinationSeriesTextBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 369)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(607, 78)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Serie de Destino"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 23)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "Serie Facturas"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DestinationSeriesDescriptionLabel
        '
        Me.DestinationSeriesDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DestinationSeriesDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DestinationSeriesDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationSeriesDescriptionLabel.Location = New System.Drawing.Point(229, 34)
        Me.DestinationSeriesDescriptionLabel.Name = "DescSerie2"
        Me.DestinationSeriesDescriptionLabel.Size = New System.Drawing.Size(361, 23)
        Me.DestinationSeriesDescriptionLabel.TabIndex = 88
        Me.DestinationSeriesDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DestinationSeriesDescriptionLabel.Value = Nothing
        Me.DestinationSeriesDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchSeriesButton
        '
        Me.SearchSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeriesButton.CausesValidation = False
        Me.SearchSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeriesButton.Location = New System.Drawing.Point(178, 34)
        Me.SearchSeriesButton.Name = "BuscarSerie2"
        Me.SearchSeriesButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchSeriesButton.TabIndex = 87
        Me.SearchSeriesButton.TabStop = False
        Me.SearchSeriesButton.Text = ". . ."
        Me.SearchSeriesButton.UseVisualStyleBackColor = True
        '
        'DestinationSeriesTextBox
        '
        Me.DestinationSeriesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationSeriesTextBox.Location = New System.Drawing.Point(110, 34)
        Me.DestinationSeriesTextBox.MaxLength = 6
        Me.DestinationSeriesTextBox.Name = "SerieDestino"
        Me.DestinationSeriesTextBox.Size = New System.Drawing.Size(62, 22)
        Me.DestinationSeriesTextBox.TabIndex = 27
        '
        'FinalClientTextBox
        '
        Me.FinalClientTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientTextBox.Location = New System.Drawing.Point(122, 88)
        Me.FinalClientTextBox.MaxLength = 6
        Me.FinalClientTextBox.Name = "ClienteFinal"
        Me.FinalClientTextBox.Size = New System.Drawing.Size(62, 22)
        Me.FinalClientTextBox.TabIndex = 26
        '
        'InitialClientTextBox
        '
        Me.InitialClientTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientTextBox.Location = New System.Drawing.Point(122, 60)
        Me.InitialClientTextBox.MaxLength = 6
        Me.InitialClientTextBox.Name = "ClienteInicial"
        Me.InitialClientTextBox.Size = New System.Drawing.Size(62, 22)
        Me.InitialClientTextBox.TabIndex = 100
        '
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(190, 88)
        Me.FinalClientSearchButton.Name = "BuscarCliente2"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.FinalClientSearchButton.TabIndex = 85
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = ". . ."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = True
        '
        'FinalClientDescriptionLabel
        '
        Me.FinalClientDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientDescriptionLabel.Location = New System.Drawing.Point(241, 88)
        Me.FinalClientDescriptionLabel.Name = "DescCliente2"
        Me.FinalClientDescriptionLabel.Size = New System.Drawing.Size(373, 23)
        Me.FinalClientDescriptionLabel.TabIndex = 84
        Me.FinalClientDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientDescriptionLabel.Value = Nothing
        Me.FinalClientDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 23)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Cliente Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(190, 60)
        Me.InitialClientSearchButton.Name = "BuscarCliente1"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(45, 22)
        Me.InitialClientSearchButton.TabIndex = 82
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = ". . ."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = True
        '
        'InitialClientDescriptionLabel
        '
        Me.InitialClientDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientDescriptionLabel.Location = New System.Drawing.Point(241, 60)
        Me.InitialClientDescriptionLabel.Name = "DescCliente1"
        Me.InitialClientDescriptionLabel.Size = New System.Drawing.Size(373, 22)
        Me.InitialClientDescriptionLabel.TabIndex = 81
        Me.InitialClientDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientDescriptionLabel.Value = Nothing
        Me.InitialClientDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientLabel
        '
        Me.InitialClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientLabel.Location = New System.Drawing.Point(9, 60)
        Me.InitialClientLabel.Name = "Label7"
        Me.InitialClientLabel.Size = New System.Drawing.Size(107, 22)
        Me.InitialClientLabel.TabIndex = 80
        Me.InitialClientLabel.Text = "Cliente Inicial"
        Me.InitialClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RespectMinimumCheckBox
        '
        Me.RespectMinimumCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RespectMinimumCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RespectMinimumCheckBox.Location = New System.Drawing.Point(12, 457)
        Me.RespectMinimumCheckBox.Name = "RespetarMinimo"
        Me.RespectMinimumCheckBox.Size = New System.Drawing.Size(223, 19)
        Me.RespectMinimumCheckBox.TabIndex = 77
        Me.RespectMinimumCheckBox.Text = "Respetar el Mínimo a Facturar"
        Me.RespectMinimumCheckBox.UseVisualStyleBackColor = True
        '
        'FinalDateSearchButton
        '
        Me.FinalDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateSearchButton.CausesValidation = False
        Me.FinalDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateSearchButton.Location = New System.Drawing.Point(568, 18)
        Me.FinalDateSearchButton.Name = "BuscarFecha2"
        Me.FinalDateSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.FinalDateSearchButton.TabIndex = 64
        Me.FinalDateSearchButton.TabStop = False
        Me.FinalDateSearchButton.Text = ". . ."
        Me.FinalDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(365, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 23)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialDateSearchButton
        '
        Me.InitialDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateSearchButton.CausesValidation = False
        Me.InitialDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateSearchButton.Location = New System.Drawing.Point(232, 19)
        Me.InitialDateSearchButton.Name = "BuscarFecha1"
        Me.InitialDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialDateSearchButton.TabIndex = 61
        Me.InitialDateSearchButton.TabStop = False
        Me.InitialDateSearchButton.Text = ". . ."
        Me.InitialDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 23)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.ErrorPanel)
        Me.Panel2.Controls.Add(Me.ErrorTitleLabel)
        Me.Panel2.Controls.Add(Me.ErrorLogTextBox)
        Me.Panel2.Location = New System.Drawing.Point(7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(632, 643)
        Me.Panel2.TabIndex = 23
        Me.Panel2.Visible = False
        '
        'ErrorPanel
        '
        Me.ErrorPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ErrorPanel.Controls.Add(Me.PrintButton)
        Me.ErrorPanel.Controls.Add(Me.EscapeExitButton)
        Me.ErrorPanel.Location = New System.Drawing.Point(0, 568)
        Me.ErrorPanel.Name = "Panel3"
        Me.ErrorPanel.Size = New System.Drawing.Size(632, 52)
        Me.ErrorPanel.TabIndex = 99
        '
        'PrintButton
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.SizeInPoints = 14.0!
        Me.PrintButton.Appearance = Appearance2
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(437, 10)
        Me.PrintButton.Name = "Funcion4"
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.PrintButton.PressedAppearance = Appearance2
        Me.PrintButton.Size = New System.Drawing.Size(171, 33)
        Me.PrintButton.TabIndex = 98
        Me.PrintButton.Text = "Imprimir -F2-"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'EscapeExitButton
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.SizeInPoints = 14.0!
        Me.EscapeExitButton.Appearance = Appearance15
        Me.EscapeExitButton.BackColor = System.Drawing.Color.Transparent
        Me.EscapeExitButton.ConHover = True
        Me.EscapeExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EscapeExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscapeExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.EscapeExitButton.Image = Nothing
        Me.EscapeExitButton.Location = New System.Drawing.Point(24, 10)
        Me.EscapeExitButton.Name = "Funcion3"
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.EscapeExitButton.PressedAppearance = Appearance15
        Me.EscapeExitButton.Size = New System.Drawing.Size(145, 33)
        Me.EscapeExitButton.TabIndex = 96
        Me.EscapeExitButton.Text = "Salir -Esc-"
        Me.EscapeExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EscapeExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ErrorTitleLabel
        '
        Me.ErrorTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ErrorTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorTitleLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ErrorTitleLabel.Location = New System.Drawing.Point(10, 9)
        Me.ErrorTitleLabel.Name = "Label10"
        Me.ErrorTitleLabel.Size = New System.Drawing.Size(613, 41)
        Me.ErrorTitleLabel.TabIndex = 97
        Me.ErrorTitleLabel.Text = "LISTA DE ERRORES EN EL PROCESO DE FACTURACIÓN"
        Me.ErrorTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorLogTextBox
        '
        Me.ErrorLogTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLogTextBox.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.ErrorLogTextBox.ForeColor = System.Drawing.Color.Black
        Me.ErrorLogTextBox.Location = New System.Drawing.Point(10, 57)
        Me.ErrorLogTextBox.Multiline = True
        Me.ErrorLogTextBox.Name = "Ventana"
        Me.ErrorLogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorLogTextBox.Size = New System.Drawing.Size(613, 505)
        Me.ErrorLogTextBox.TabIndex = 0
        '
        'InvoicePrintDialog
        '
        Me.InvoicePrintDialog.UseEXDialog = True
        '
        'InvoiceProcessForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 661)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormFacturacionGestionRENVEREL"
        Me.ShowInTaskbar = False
        Me.Text = "PROCESO DE FACTURACIÓN"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSeries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.IssueDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumberTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DestinationSeriesTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ErrorPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FinalDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InitialDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RespectMinimumCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FinalClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalClientDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EscapeExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorLogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DestinationSeriesTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InvoiceDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PrintInvoicesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DestinationSeriesDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceNumberTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InvoicePrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents IssueDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ErrorPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents SendPendingPdfCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents GridSeries As CapaUtil.TellaNoGrid
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OperationDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents OperationDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
