<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InstantSalesReceptionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Locales", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Identificacion_Local")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Identificacion_Local_Jalsavelnda")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEnvioPerfiles_Sincronizacion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Locales_ConfigEnviosSincronizacion_Locales")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Locales_ConfigEnviosSincronizacion_Locales", 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Perfil")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TermLineControl", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Conexion")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ip")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.LocalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocalesDataSet = New CapaDatos.DsLocales()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalsDataSet = New CapaDatos_Comunicaciones.DsTermLineControl()
        Me.ReceiveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.NoneLocalesButton = New CapaUtil.TellaNoBotonClick()
        Me.AllLocalesButton = New CapaUtil.TellaNoBotonClick()
        Me.LocalesGrid = New CapaUtil.TellaNoGrid()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NoneTerminalsButton = New CapaUtil.TellaNoBotonClick()
        Me.AllTerminalsButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.EndDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UpdateReceivedCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.LocalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LocalesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ReceiveButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.StatusLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 521)
        Me.PanelPie.Size = New System.Drawing.Size(796, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(796, 590)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'LocalesBindingSource
        '
        Me.LocalesBindingSource.DataMember = "Locales"
        Me.LocalesBindingSource.DataSource = Me.LocalesDataSet
        '
        'LocalesDataSet
        '
        Me.LocalesDataSet.DataSetName = "DsLocales"
        Me.LocalesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "TermLineControl"
        Me.TerminalsBindingSource.DataSource = Me.TerminalsDataSet
        '
        'TerminalsDataSet
        '
        Me.TerminalsDataSet.DataSetName = "DsTermLineControl"
        Me.TerminalsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReceiveButton
        '
        Me.ReceiveButton.Appearance = Appearance1
        Me.ReceiveButton.BackColor = System.Drawing.Color.Transparent
        Me.ReceiveButton.ConHover = True
        Me.ReceiveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReceiveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReceiveButton.Image = Nothing
        Me.ReceiveButton.Location = New System.Drawing.Point(632, 18)
        Me.ReceiveButton.Name = "btn_recibir"
        Me.ReceiveButton.PressedAppearance = Appearance1
        Me.ReceiveButton.Size = New System.Drawing.Size(140, 30)
        Me.ReceiveButton.TabIndex = 86
        Me.ReceiveButton.Tag = "2"
        Me.ReceiveButton.Text = "RECIBIR"
        Me.ReceiveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReceiveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(23, 18)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(140, 30)
        Me.ExitButton.TabIndex = 85
        Me.ExitButton.Tag = "2"
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(324, 18)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(140, 30)
        Me.HelpButton.TabIndex = 87
        Me.HelpButton.Tag = "2"
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'StatusLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColor2 = System.Drawing.Color.Transparent
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance4
        Me.StatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.Location = New System.Drawing.Point(20, 19)
        Me.StatusLabel.Name = "lb_estado"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(749, 27)
        Me.StatusLabel.TabIndex = 90
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(733, 521)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(777, 523)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.UpdateReceivedCheck)
        Me.Panel1.Controls.Add(Me.EndDateButton)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.StartDateButton)
        Me.Panel1.Controls.Add(Me.StartDateLabel)
        Me.Panel1.Controls.Add(Me.EndDateValue)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(10, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(778, 502)
        Me.Panel1.TabIndex = 90
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(448, 12)
        Me.EndDateButton.Name = "BuscarFec2"
        Me.EndDateButton.Size = New System.Drawing.Size(46, 23)
        Me.EndDateButton.TabIndex = 107
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Tag = "2"
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.NoneLocalesButton)
        Me.GroupBox1.Controls.Add(Me.AllLocalesButton)
        Me.GroupBox1.Controls.Add(Me.LocalesGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 461)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(5, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(247, 19)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Locales"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(5, 386)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.Size = New System.Drawing.Size(246, 32)
        Me.LoadButton.TabIndex = 69
        Me.LoadButton.TabStop = False
        Me.LoadButton.Tag = "2"
        Me.LoadButton.Text = ">>> CARGAR >>>"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'NoneLocalesButton
        '
        Me.NoneLocalesButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneLocalesButton.CausesValidation = False
        Me.NoneLocalesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneLocalesButton.Location = New System.Drawing.Point(153, 424)
        Me.NoneLocalesButton.Name = "btn_ninguno_locales"
        Me.NoneLocalesButton.Size = New System.Drawing.Size(99, 30)
        Me.NoneLocalesButton.TabIndex = 68
        Me.NoneLocalesButton.TabStop = False
        Me.NoneLocalesButton.Tag = "2"
        Me.NoneLocalesButton.Text = "NINGUNO"
        Me.NoneLocalesButton.UseVisualStyleBackColor = True
        '
        'AllLocalesButton
        '
        Me.AllLocalesButton.BackColor = System.Drawing.Color.Transparent
        Me.AllLocalesButton.CausesValidation = False
        Me.AllLocalesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllLocalesButton.Location = New System.Drawing.Point(6, 424)
        Me.AllLocalesButton.Name = "btn_todos_locales"
        Me.AllLocalesButton.Size = New System.Drawing.Size(103, 30)
        Me.AllLocalesButton.TabIndex = 67
        Me.AllLocalesButton.TabStop = False
        Me.AllLocalesButton.Tag = "2"
        Me.AllLocalesButton.Text = "TODOS"
        Me.AllLocalesButton.UseVisualStyleBackColor = True
        '
        'LocalesGrid
        '
        Me.LocalesGrid.ArribaAbajo = False
        Me.LocalesGrid.AsignarLayoutEdicion = False
        Me.LocalesGrid.AsignarLayoutLectura = True
        Me.LocalesGrid.BloquearEdicion = False
        Me.LocalesGrid.DataSource = Me.LocalesBindingSource
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 93
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Width = 226
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 26
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 106
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.LocalesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LocalesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LocalesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.BackColor2 = System.Drawing.Color.SlateGray
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Appearance19.ForeColor = System.Drawing.Color.Black
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.LocalesGrid.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.LocalesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LocalesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.Lavender
        Appearance21.ForeColor = System.Drawing.Color.Black
        Me.LocalesGrid.DisplayLayout.Override.RowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.Lavender
        Me.LocalesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance22
        Me.LocalesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance23.BackColor = System.Drawing.Color.SlateGray
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Appearance23.ForeColor = System.Drawing.Color.White
        Me.LocalesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance23
        Me.LocalesGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LocalesGrid.Location = New System.Drawing.Point(5, 44)
        Me.LocalesGrid.Name = "ug_Locales"
        Me.LocalesGrid.Size = New System.Drawing.Size(247, 336)
        Me.LocalesGrid.TabIndex = 66
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TerminalsGrid)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NoneTerminalsButton)
        Me.GroupBox2.Controls.Add(Me.AllTerminalsButton)
        Me.GroupBox2.Location = New System.Drawing.Point(273, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(499, 461)
        Me.GroupBox2.TabIndex = 96
        Me.GroupBox2.TabStop = False
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = False
        Me.TerminalsGrid.AsignarLayoutLectura = True
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn10.Width = 42
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn11.Width = 71
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridColumn12.Width = 103
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridColumn13.Width = 101
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn14.Width = 83
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn15.Width = 63
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.TerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance24.BackColor = System.Drawing.Color.Lavender
        Appearance24.BackColor2 = System.Drawing.Color.SlateGray
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Appearance24.ForeColor = System.Drawing.Color.Black
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.TerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.Lavender
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.Lavender
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance27
        Me.TerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance28.BackColor = System.Drawing.Color.SlateGray
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 9.0!
        Appearance28.ForeColor = System.Drawing.Color.White
        Me.TerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance28
        Me.TerminalsGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TerminalsGrid.Location = New System.Drawing.Point(9, 44)
        Me.TerminalsGrid.Name = "ug_terminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(484, 375)
        Me.TerminalsGrid.TabIndex = 84
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(484, 19)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "Terminales"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoneTerminalsButton
        '
        Me.NoneTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneTerminalsButton.CausesValidation = False
        Me.NoneTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneTerminalsButton.Location = New System.Drawing.Point(378, 425)
        Me.NoneTerminalsButton.Name = "btn_ninguno_terminales"
        Me.NoneTerminalsButton.Size = New System.Drawing.Size(115, 30)
        Me.NoneTerminalsButton.TabIndex = 70
        Me.NoneTerminalsButton.TabStop = False
        Me.NoneTerminalsButton.Tag = "2"
        Me.NoneTerminalsButton.Text = "NINGUNO"
        Me.NoneTerminalsButton.UseVisualStyleBackColor = True
        '
        'AllTerminalsButton
        '
        Me.AllTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.AllTerminalsButton.CausesValidation = False
        Me.AllTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllTerminalsButton.Location = New System.Drawing.Point(6, 425)
        Me.AllTerminalsButton.Name = "btn_todos_terminales"
        Me.AllTerminalsButton.Size = New System.Drawing.Size(126, 30)
        Me.AllTerminalsButton.TabIndex = 69
        Me.AllTerminalsButton.TabStop = False
        Me.AllTerminalsButton.Tag = "2"
        Me.AllTerminalsButton.Text = "TODOS"
        Me.AllTerminalsButton.UseVisualStyleBackColor = True
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(184, 12)
        Me.StartDateButton.Name = "BuscarFec1"
        Me.StartDateButton.Size = New System.Drawing.Size(46, 23)
        Me.StartDateButton.TabIndex = 106
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Tag = "1"
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = True
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(9, 12)
        Me.StartDateLabel.Name = "LblFecha"
        Me.StartDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateLabel.TabIndex = 104
        Me.StartDateLabel.Text = "Fecha Inicial"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateValue
        '
        Me.EndDateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateValue.Location = New System.Drawing.Point(358, 12)
        Me.EndDateValue.Name = "FechaFinal"
        Me.EndDateValue.Size = New System.Drawing.Size(84, 23)
        Me.EndDateValue.TabIndex = 109
        Me.EndDateValue.Text = "99/99/9999"
        Me.EndDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateValue.Value = "99/99/9999"
        Me.EndDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(94, 12)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 105
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(273, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpdateReceivedCheck
        '
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.UpdateReceivedCheck.Appearance = Appearance5
        Me.UpdateReceivedCheck.Location = New System.Drawing.Point(528, 14)
        Me.UpdateReceivedCheck.Name = "ForzarRecepcionDeDocumentosUltraCheckEditor"
        Me.UpdateReceivedCheck.Size = New System.Drawing.Size(238, 20)
        Me.UpdateReceivedCheck.TabIndex = 110
        Me.UpdateReceivedCheck.Text = "Actualizar documentos ya recibidos"
        Me.UpdateReceivedCheck.Visible = False
        '
        'InstantSalesReceptionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 590)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLineCRecepcionInst"
        Me.ShowInTaskbar = False
        Me.Text = "RECEPCIÓN INSTANTANEA DE VENTAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.LocalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LocalesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReceiveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LocalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocalesDataSet As CapaDatos.DsLocales
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsDataSet As CapaDatos_Comunicaciones.DsTermLineControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NoneLocalesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllLocalesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LocalesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NoneTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UpdateReceivedCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
