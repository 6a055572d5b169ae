<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReservasRapidasForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReservasRapidasForm))
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_Rapidas", -1)
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreCliente")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mail")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pax")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvisoEnviado")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAviso")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MesaLibre")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ActionPanel = New System.Windows.Forms.Panel()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AddButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteReservationButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.Keyboard = New CapaUtil.zTecladoTactil()
        Me.FilterNameTextBox = New System.Windows.Forms.TextBox()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.SmsButton = New CapaUtil.TellaNoBotonBuscador()
        Me.MailButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.ReservationsGrid = New CapaUtil.TellaNoGrid()
        Me.ReservationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReservationsDataSet = New CapaDatos.DsReservasRapidas()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.ActionPanel.SuspendLayout()
        Me.KeyboardPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.ReservationsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.ActionPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1030, 704)
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ActionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionPanel.Controls.Add(Me.PrintButton)
        Me.ActionPanel.Controls.Add(Me.AddButton)
        Me.ActionPanel.Controls.Add(Me.DeleteReservationButton)
        Me.ActionPanel.Controls.Add(Me.DeleteAllButton)
        Me.ActionPanel.Controls.Add(Me.ExitButton)
        Me.ActionPanel.Location = New System.Drawing.Point(827, 434)
        Me.ActionPanel.Name = "Panel5"
        Me.ActionPanel.Size = New System.Drawing.Size(200, 263)
        Me.ActionPanel.TabIndex = 183
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance3
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(20, 62)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance3
        Me.PrintButton.Size = New System.Drawing.Size(159, 40)
        Me.PrintButton.TabIndex = 180
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AddButton
        '
        Me.AddButton.Appearance = Appearance4
        Me.AddButton.BackColor = System.Drawing.Color.Transparent
        Me.AddButton.ConHover = True
        Me.AddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AddButton.Image = Nothing
        Me.AddButton.Location = New System.Drawing.Point(20, 13)
        Me.AddButton.Name = "BtnCrear"
        Me.AddButton.PressedAppearance = Appearance4
        Me.AddButton.Size = New System.Drawing.Size(159, 40)
        Me.AddButton.TabIndex = 179
        Me.AddButton.Text = "Añadir"
        Me.AddButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteReservationButton
        '
        Me.DeleteReservationButton.Appearance = Appearance5
        Me.DeleteReservationButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteReservationButton.ConHover = True
        Me.DeleteReservationButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteReservationButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteReservationButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteReservationButton.Image = Nothing
        Me.DeleteReservationButton.Location = New System.Drawing.Point(20, 111)
        Me.DeleteReservationButton.Name = "BtnBorrarReserva"
        Me.DeleteReservationButton.PressedAppearance = Appearance5
        Me.DeleteReservationButton.Size = New System.Drawing.Size(159, 40)
        Me.DeleteReservationButton.TabIndex = 70
        Me.DeleteReservationButton.Text = "Borrar"
        Me.DeleteReservationButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteReservationButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteAllButton
        '
        Me.DeleteAllButton.Appearance = Appearance45
        Me.DeleteAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteAllButton.ConHover = True
        Me.DeleteAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteAllButton.Image = Nothing
        Me.DeleteAllButton.Location = New System.Drawing.Point(20, 160)
        Me.DeleteAllButton.Name = "BtnBorrarReservas"
        Me.DeleteAllButton.PressedAppearance = Appearance45
        Me.DeleteAllButton.Size = New System.Drawing.Size(159, 40)
        Me.DeleteAllButton.TabIndex = 178
        Me.DeleteAllButton.Text = "Borrar Todas"
        Me.DeleteAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 209)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(159, 40)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.BackColor = System.Drawing.Color.White
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyboardPanel.Controls.Add(Me.NameLabel)
        Me.KeyboardPanel.Controls.Add(Me.Keyboard)
        Me.KeyboardPanel.Controls.Add(Me.FilterNameTextBox)
        Me.KeyboardPanel.Location = New System.Drawing.Point(5, 434)
        Me.KeyboardPanel.Name = "Panel8"
        Me.KeyboardPanel.Size = New System.Drawing.Size(816, 263)
        Me.KeyboardPanel.TabIndex = 184
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Azure
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(10, 6)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NameLabel.Name = "Label5"
        Me.NameLabel.Size = New System.Drawing.Size(205, 24)
        Me.NameLabel.TabIndex = 72
        Me.NameLabel.Text = "NOMBRE"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Keyboard
        '
        Me.Keyboard.BackColor = System.Drawing.SystemColors.Control
        Me.Keyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Keyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keyboard.Location = New System.Drawing.Point(10, 35)
        Me.Keyboard.Margin = New System.Windows.Forms.Padding(4)
        Me.Keyboard.Name = "ZTecladoTactil1"
        Me.Keyboard.Size = New System.Drawing.Size(800, 225)
        Me.Keyboard.TabIndex = 74
        Me.Keyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.Keyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.Keyboard.zControlTexto = Me.FilterNameTextBox
        Me.Keyboard.zCursores = True
        Me.Keyboard.zEntradaTexto = False
        Me.Keyboard.zEnviarPulsacionToParentOwner = False
        Me.Keyboard.zPosicionFija = False
        Me.Keyboard.zTitulo = "Descripción Teclado"
        Me.Keyboard.zVisualizarTitulo = False
        '
        'FilterNameTextBox
        '
        Me.FilterNameTextBox.BackColor = System.Drawing.Color.Black
        Me.FilterNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterNameTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterNameTextBox.ForeColor = System.Drawing.Color.White
        Me.FilterNameTextBox.Location = New System.Drawing.Point(223, 6)
        Me.FilterNameTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FilterNameTextBox.Name = "TextoFiltrarNombre"
        Me.FilterNameTextBox.Size = New System.Drawing.Size(587, 25)
        Me.FilterNameTextBox.TabIndex = 73
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.SmsButton)
        Me.GridPanel.Controls.Add(Me.MailButton)
        Me.GridPanel.Controls.Add(Me.TotalLabel)
        Me.GridPanel.Controls.Add(Me.ReservationsGrid)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.StartButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Location = New System.Drawing.Point(5, 6)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(1022, 424)
        Me.GridPanel.TabIndex = 185
        '
        'SmsButton
        '
        Me.SmsButton.CausesValidation = False
        Me.SmsButton.Cfg01_ControlEnlace = Nothing
        Me.SmsButton.Cfg02_TablaSQL = Nothing
        Me.SmsButton.Cfg03_ColumnasSQL = "*"
        Me.SmsButton.Cfg04_WhereSQL = ""
        Me.SmsButton.Cfg05_OrderBySQL = ""
        Me.SmsButton.Cfg06_Enlazado_A_Clave = False
        Me.SmsButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsButton.Image = CType(resources.GetObject("BtnSMS.Image"), System.Drawing.Image)
        Me.SmsButton.Location = New System.Drawing.Point(972, 212)
        Me.SmsButton.Name = "BtnSMS"
        Me.SmsButton.Size = New System.Drawing.Size(42, 41)
        Me.SmsButton.TabIndex = 404
        Me.SmsButton.TabStop = False
        Me.SmsButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SmsButton.UseVisualStyleBackColor = True
        '
        'MailButton
        '
        Me.MailButton.CausesValidation = False
        Me.MailButton.Cfg01_ControlEnlace = Nothing
        Me.MailButton.Cfg02_TablaSQL = Nothing
        Me.MailButton.Cfg03_ColumnasSQL = "*"
        Me.MailButton.Cfg04_WhereSQL = ""
        Me.MailButton.Cfg05_OrderBySQL = ""
        Me.MailButton.Cfg06_Enlazado_A_Clave = False
        Me.MailButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailButton.Image = CType(resources.GetObject("BtnMail.Image"), System.Drawing.Image)
        Me.MailButton.Location = New System.Drawing.Point(972, 146)
        Me.MailButton.Name = "BtnMail"
        Me.MailButton.Size = New System.Drawing.Size(42, 41)
        Me.MailButton.TabIndex = 403
        Me.MailButton.TabStop = False
        Me.MailButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MailButton.UseVisualStyleBackColor = True
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.Azure
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(3, 400)
        Me.TotalLabel.Name = "LblTotalReservas"
        Me.TotalLabel.Size = New System.Drawing.Size(964, 18)
        Me.TotalLabel.TabIndex = 178
        Me.TotalLabel.Text = "Total: 5 reservas"
        '
        'ReservationsGrid
        '
        Me.ReservationsGrid.ArribaAbajo = False
        Me.ReservationsGrid.AsignarLayoutEdicion = False
        Me.ReservationsGrid.AsignarLayoutLectura = False
        Me.ReservationsGrid.BloquearEdicion = False
        Me.ReservationsGrid.DataSource = Me.ReservationsBindingSource
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Black
        Me.ReservationsGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn151.Header.VisiblePosition = 0
        UltraGridColumn152.Header.VisiblePosition = 1
        UltraGridColumn153.Header.VisiblePosition = 2
        UltraGridColumn154.Header.VisiblePosition = 3
        UltraGridColumn155.Header.VisiblePosition = 4
        UltraGridColumn156.Header.VisiblePosition = 5
        UltraGridColumn157.Header.VisiblePosition = 6
        UltraGridColumn158.Header.VisiblePosition = 7
        UltraGridColumn159.Header.VisiblePosition = 8
        UltraGridColumn160.Header.VisiblePosition = 9
        UltraGridColumn161.Header.VisiblePosition = 10
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161})
        Me.ReservationsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.ReservationsGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ReservationsGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservationsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ReservationsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.ReservationsGrid.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ReservationsGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.ReservationsGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ReservationsGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance9.BackColor2 = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ReservationsGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
        Me.ReservationsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReservationsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReservationsGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReservationsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.ReservationsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ReservationsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservationsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservationsGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ReservationsGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.ReservationsGrid.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ReservationsGrid.DisplayLayout.Override.CellAppearance = Appearance14
        Me.ReservationsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ReservationsGrid.DisplayLayout.Override.CellPadding = 0
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.ReservationsGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.Lavender
        Appearance16.BackColor2 = System.Drawing.Color.SlateGray
        Appearance16.ForeColor = System.Drawing.Color.Black
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ReservationsGrid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.ReservationsGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance17.BackColor = System.Drawing.Color.Azure
        Me.ReservationsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReservationsGrid.DisplayLayout.Override.RowAppearance = Appearance19
        Me.ReservationsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservationsGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.ReservationsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservationsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservationsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReservationsGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance18
        Me.ReservationsGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ReservationsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Deferred
        Me.ReservationsGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ReservationsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservationsGrid.Location = New System.Drawing.Point(4, 8)
        Me.ReservationsGrid.Name = "GridCabeceras"
        Me.ReservationsGrid.Size = New System.Drawing.Size(963, 389)
        Me.ReservationsGrid.TabIndex = 0
        '
        'ReservationsBindingSource
        '
        Me.ReservationsBindingSource.DataMember = "Reservas_Rapidas"
        Me.ReservationsBindingSource.DataSource = Me.ReservationsDataSet
        '
        'ReservationsDataSet
        '
        Me.ReservationsDataSet.DataSetName = "DsReservasRapidas"
        Me.ReservationsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance2
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(972, 357)
        Me.EndButton.Name = "BtnFinC"
        Me.EndButton.PressedAppearance = Appearance2
        Me.EndButton.Size = New System.Drawing.Size(42, 40)
        Me.EndButton.TabIndex = 97
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'StartButton
        '
        Me.StartButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartButton.Appearance = Appearance21
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.ConHover = True
        Me.StartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.StartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.StartButton.Image = Nothing
        Me.StartButton.Location = New System.Drawing.Point(972, 8)
        Me.StartButton.Name = "BtnInicioC"
        Me.StartButton.PressedAppearance = Appearance21
        Me.StartButton.Size = New System.Drawing.Size(42, 40)
        Me.StartButton.TabIndex = 94
        Me.StartButton.Text = Nothing
        Me.StartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance22
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(972, 311)
        Me.DownButton.Name = "BtnDownC"
        Me.DownButton.PressedAppearance = Appearance22
        Me.DownButton.Size = New System.Drawing.Size(42, 40)
        Me.DownButton.TabIndex = 96
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance20
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(972, 54)
        Me.UpButton.Name = "BtnUpC"
        Me.UpButton.PressedAppearance = Appearance20
        Me.UpButton.Size = New System.Drawing.Size(42, 40)
        Me.UpButton.TabIndex = 95
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        '
        'ReservasRapidasForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(1030, 704)
        Me.KeyPreview = True
        Me.Name = "FormTpvReservasRapidas"
        Me.ShowInTaskbar = False
        Me.Text = "RESERVAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.ActionPanel.ResumeLayout(False)
        Me.KeyboardPanel.ResumeLayout(False)
        Me.KeyboardPanel.PerformLayout()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.ReservationsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReservationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReservationsDataSet As CapaDatos.DsReservasRapidas
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents SmsButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MailButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ActionPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AddButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteReservationButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardPanel As System.Windows.Forms.Panel
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents Keyboard As CapaUtil.zTecladoTactil
    Friend WithEvents FilterNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ReservationsGrid As CapaUtil.TellaNoGrid
End Class
