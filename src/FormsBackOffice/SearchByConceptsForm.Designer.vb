<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchByConceptsForm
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
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaPlusAlbaranesPorCliente", -1)
        Dim Codigo_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim Fecha_Albaran As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim Facturado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim Nombre_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Codigo_Marca As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Marca")
        Dim CodFamilia As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodFamilia")
        Dim CodSubfamilia As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodSubfamilia")
        Dim Unidades As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Total As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Albaran As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Linea As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InitialCustomerEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.InitialCustomerSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialCustomerNameLabel = New System.Windows.Forms.Label()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchDeliveryNotesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SearchTextEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalSeriesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialSeriesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchTextLabel = New System.Windows.Forms.Label()
        Me.DeliveryNoteOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FinalSeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalSeriesDescriptionLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialSeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialSeriesDescriptionLabel = New System.Windows.Forms.Label()
        Me.FinalCustomerEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalCustomerLabel = New System.Windows.Forms.Label()
        Me.FinalCustomerSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalCustomerNameLabel = New System.Windows.Forms.Label()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.DeliveryNotesGrid = New CapaUtil.TellaNoGrid()
        Me.DeliveryNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAlbaranesGestion = New CapaDatos_Gestion.DsAlbaranesGestion()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InitialCustomerEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.SearchTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialSeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalCustomerEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        CType(Me.DeliveryNotesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SearchDeliveryNotesButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 562)
        Me.PanelPie.Size = New System.Drawing.Size(988, 72)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FilterPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 634)
        Me.PanelPpal.Controls.SetChildIndex(Me.FilterPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'InitialCustomerEditor
        '
        Me.InitialCustomerEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialCustomerEditor.Location = New System.Drawing.Point(158, 18)
        Me.InitialCustomerEditor.Name = "CodClienteIni"
        Me.InitialCustomerEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialCustomerEditor.TabIndex = 0
        Me.InitialCustomerEditor.Value = Nothing
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(21, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Código Cliente Inicial"
        '
        'InitialCustomerSearchButton
        '
        Me.InitialCustomerSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialCustomerSearchButton.CausesValidation = False
        Me.InitialCustomerSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialCustomerSearchButton.Location = New System.Drawing.Point(249, 18)
        Me.InitialCustomerSearchButton.Name = "BuscarClienteIni"
        Me.InitialCustomerSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialCustomerSearchButton.TabIndex = 53
        Me.InitialCustomerSearchButton.TabStop = False
        Me.InitialCustomerSearchButton.Text = ". . ."
        Me.InitialCustomerSearchButton.UseVisualStyleBackColor = True
        '
        'InitialCustomerNameLabel
        '
        Me.InitialCustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialCustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialCustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialCustomerNameLabel.Location = New System.Drawing.Point(298, 18)
        Me.InitialCustomerNameLabel.Name = "NomClienteIni"
        Me.InitialCustomerNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.InitialCustomerNameLabel.TabIndex = 54
        Me.InitialCustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InitialDateLabel.Location = New System.Drawing.Point(741, 24)
        Me.InitialDateLabel.Name = "Label7"
        Me.InitialDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.InitialDateLabel.TabIndex = 56
        Me.InitialDateLabel.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance1
        Me.InitialDateEditor.DataFilter = ZFiltroGridFecha1
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialDateEditor.Location = New System.Drawing.Point(842, 21)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(741, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'FinalDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance2
        Me.FinalDateEditor.DataFilter = ZFiltroGridFecha2
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalDateEditor.Location = New System.Drawing.Point(842, 49)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 2
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance11
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.VistaPrevia
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(421, 18)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance11
        Me.HelpButton.Size = New System.Drawing.Size(144, 34)
        Me.HelpButton.TabIndex = 71
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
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
        Me.ExitButton.Location = New System.Drawing.Point(62, 18)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(144, 34)
        Me.ExitButton.TabIndex = 67
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SearchDeliveryNotesButton
        '
        Me.SearchDeliveryNotesButton.Appearance = Appearance7
        Me.SearchDeliveryNotesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDeliveryNotesButton.ConHover = True
        Me.SearchDeliveryNotesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchDeliveryNotesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDeliveryNotesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SearchDeliveryNotesButton.Image = Nothing
        Me.SearchDeliveryNotesButton.Location = New System.Drawing.Point(781, 18)
        Me.SearchDeliveryNotesButton.Name = "BuscarAlbaranes"
        Me.SearchDeliveryNotesButton.PressedAppearance = Appearance7
        Me.SearchDeliveryNotesButton.Size = New System.Drawing.Size(144, 34)
        Me.SearchDeliveryNotesButton.TabIndex = 70
        Me.SearchDeliveryNotesButton.Text = "Buscar"
        Me.SearchDeliveryNotesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchDeliveryNotesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SearchTextEditor)
        Me.Panel2.Controls.Add(Me.FinalSeriesEditor)
        Me.Panel2.Controls.Add(Me.InitialSeriesEditor)
        Me.Panel2.Controls.Add(Me.SearchTextLabel)
        Me.Panel2.Controls.Add(Me.DeliveryNoteOptionSet)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.FinalSeriesSearchButton)
        Me.Panel2.Controls.Add(Me.FinalSeriesDescriptionLabel)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.InitialSeriesSearchButton)
        Me.Panel2.Controls.Add(Me.InitialSeriesDescriptionLabel)
        Me.Panel2.Controls.Add(Me.FinalCustomerEditor)
        Me.Panel2.Controls.Add(Me.FinalCustomerLabel)
        Me.Panel2.Controls.Add(Me.FinalCustomerSearchButton)
        Me.Panel2.Controls.Add(Me.FinalCustomerNameLabel)
        Me.Panel2.Controls.Add(Me.InitialCustomerEditor)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.InitialCustomerSearchButton)
        Me.Panel2.Controls.Add(Me.FinalDateEditor)
        Me.Panel2.Controls.Add(Me.InitialCustomerNameLabel)
        Me.Panel2.Controls.Add(Me.InitialDateLabel)
        Me.Panel2.Controls.Add(Me.InitialDateEditor)
        Me.Panel2.Location = New System.Drawing.Point(4, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(966, 186)
        Me.Panel2.TabIndex = 66
        '
        'SearchTextEditor
        '
        Me.SearchTextEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SearchTextEditor.Location = New System.Drawing.Point(158, 145)
        Me.SearchTextEditor.MaxLength = 40
        Me.SearchTextEditor.Name = "TextoBuscar"
        Me.SearchTextEditor.Size = New System.Drawing.Size(482, 22)
        Me.SearchTextEditor.TabIndex = 88
        '
        'FinalSeriesEditor
        '
        Me.FinalSeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalSeriesEditor.Location = New System.Drawing.Point(158, 111)
        Me.FinalSeriesEditor.MaxLength = 5
        Me.FinalSeriesEditor.Name = "SerieFinal"
        Me.FinalSeriesEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalSeriesEditor.TabIndex = 87
        '
        'InitialSeriesEditor
        '
        Me.InitialSeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialSeriesEditor.Location = New System.Drawing.Point(158, 80)
        Me.InitialSeriesEditor.MaxLength = 5
        Me.InitialSeriesEditor.Name = "SerieInicial"
        Me.InitialSeriesEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialSeriesEditor.TabIndex = 86
        '
        'SearchTextLabel
        '
        Me.SearchTextLabel.AutoSize = True
        Me.SearchTextLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextLabel.Location = New System.Drawing.Point(21, 148)
        Me.SearchTextLabel.Name = "Label9"
        Me.SearchTextLabel.Size = New System.Drawing.Size(92, 15)
        Me.SearchTextLabel.TabIndex = 85
        Me.SearchTextLabel.Text = "Texto a Buscar"
        '
        'DeliveryNoteOptionSet
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.DeliveryNoteOptionSet.Appearance = Appearance8
        Me.DeliveryNoteOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DeliveryNoteOptionSet.ItemAppearance = Appearance9
        Appearance10.FontData.SizeInPoints = 10.0!
        ValueListItem1.Appearance = Appearance10
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Albaranes Pendientes"
        Appearance3.FontData.SizeInPoints = 10.0!
        ValueListItem2.Appearance = Appearance3
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Albaranes Facturados"
        Appearance4.FontData.SizeInPoints = 10.0!
        ValueListItem3.Appearance = Appearance4
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Todos"
        Me.DeliveryNoteOptionSet.Items.Add(ValueListItem1)
        Me.DeliveryNoteOptionSet.Items.Add(ValueListItem2)
        Me.DeliveryNoteOptionSet.Items.Add(ValueListItem3)
        Me.DeliveryNoteOptionSet.ItemSpacingHorizontal = 150
        Me.DeliveryNoteOptionSet.Location = New System.Drawing.Point(744, 94)
        Me.DeliveryNoteOptionSet.Name = "OpcionAlba"
        Me.DeliveryNoteOptionSet.Size = New System.Drawing.Size(186, 60)
        Me.DeliveryNoteOptionSet.TabIndex = 83
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Serie Final"
        '
        'FinalSeriesSearchButton
        '
        Me.FinalSeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalSeriesSearchButton.CausesValidation = False
        Me.FinalSeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalSeriesSearchButton.Location = New System.Drawing.Point(249, 111)
        Me.FinalSeriesSearchButton.Name = "BuscarSerieFin"
        Me.FinalSeriesSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalSeriesSearchButton.TabIndex = 81
        Me.FinalSeriesSearchButton.TabStop = False
        Me.FinalSeriesSearchButton.Text = ". . ."
        Me.FinalSeriesSearchButton.UseVisualStyleBackColor = True
        '
        'FinalSeriesDescriptionLabel
        '
        Me.FinalSeriesDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalSeriesDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalSeriesDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalSeriesDescriptionLabel.Location = New System.Drawing.Point(298, 111)
        Me.FinalSeriesDescriptionLabel.Name = "DescSerieFin"
        Me.FinalSeriesDescriptionLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalSeriesDescriptionLabel.TabIndex = 82
        Me.FinalSeriesDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Serie Inicial"
        '
        'InitialSeriesSearchButton
        '
        Me.InitialSeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialSeriesSearchButton.CausesValidation = False
        Me.InitialSeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialSeriesSearchButton.Location = New System.Drawing.Point(249, 80)
        Me.InitialSeriesSearchButton.Name = "BuscarSerieIni"
        Me.InitialSeriesSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialSeriesSearchButton.TabIndex = 77
        Me.InitialSeriesSearchButton.TabStop = False
        Me.InitialSeriesSearchButton.Text = ". . ."
        Me.InitialSeriesSearchButton.UseVisualStyleBackColor = True
        '
        'InitialSeriesDescriptionLabel
        '
        Me.InitialSeriesDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialSeriesDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialSeriesDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialSeriesDescriptionLabel.Location = New System.Drawing.Point(298, 80)
        Me.InitialSeriesDescriptionLabel.Name = "DescSerieIni"
        Me.InitialSeriesDescriptionLabel.Size = New System.Drawing.Size(342, 22)
        Me.InitialSeriesDescriptionLabel.TabIndex = 78
        Me.InitialSeriesDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FinalCustomerEditor
        '
        Me.FinalCustomerEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalCustomerEditor.Location = New System.Drawing.Point(158, 49)
        Me.FinalCustomerEditor.Name = "CodClienteFin"
        Me.FinalCustomerEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalCustomerEditor.TabIndex = 71
        Me.FinalCustomerEditor.Value = Nothing
        '
        'FinalCustomerLabel
        '
        Me.FinalCustomerLabel.AutoSize = True
        Me.FinalCustomerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalCustomerLabel.Location = New System.Drawing.Point(21, 53)
        Me.FinalCustomerLabel.Name = "Label6"
        Me.FinalCustomerLabel.Size = New System.Drawing.Size(117, 15)
        Me.FinalCustomerLabel.TabIndex = 72
        Me.FinalCustomerLabel.Text = "Código Cliente Final"
        '
        'FinalCustomerSearchButton
        '
        Me.FinalCustomerSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalCustomerSearchButton.CausesValidation = False
        Me.FinalCustomerSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalCustomerSearchButton.Location = New System.Drawing.Point(249, 49)
        Me.FinalCustomerSearchButton.Name = "BuscarClienteFin"
        Me.FinalCustomerSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalCustomerSearchButton.TabIndex = 73
        Me.FinalCustomerSearchButton.TabStop = False
        Me.FinalCustomerSearchButton.Text = ". . ."
        Me.FinalCustomerSearchButton.UseVisualStyleBackColor = True
        '
        'FinalCustomerNameLabel
        '
        Me.FinalCustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalCustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalCustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalCustomerNameLabel.Location = New System.Drawing.Point(298, 49)
        Me.FinalCustomerNameLabel.Name = "NomClienteFin"
        Me.FinalCustomerNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalCustomerNameLabel.TabIndex = 74
        Me.FinalCustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.White
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.DeliveryNotesGrid)
        Me.FilterPanel.Controls.Add(Me.Panel2)
        Me.FilterPanel.Location = New System.Drawing.Point(6, 7)
        Me.FilterPanel.Name = "Panel3"
        Me.FilterPanel.Size = New System.Drawing.Size(977, 548)
        Me.FilterPanel.TabIndex = 23
        '
        'DeliveryNotesGrid
        '
        Me.DeliveryNotesGrid.ArribaAbajo = False
        Me.DeliveryNotesGrid.AsignarLayoutEdicion = False
        Me.DeliveryNotesGrid.AsignarLayoutLectura = True
        Me.DeliveryNotesGrid.BloquearEdicion = False
        Me.DeliveryNotesGrid.DataSource = Me.DeliveryNotesBindingSource
        Codigo_Cliente.Header.VisiblePosition = 0
        Fecha_Albaran.Header.VisiblePosition = 1
        Facturado.Header.VisiblePosition = 2
        Nombre_Cliente.Header.VisiblePosition = 3
        Articulo.Header.VisiblePosition = 4
        Descripcion.Header.VisiblePosition = 5
        Codigo_Marca.Header.VisiblePosition = 6
        CodFamilia.Header.VisiblePosition = 7
        CodSubfamilia.Header.VisiblePosition = 8
        Unidades.Header.VisiblePosition = 9
        Total.Header.VisiblePosition = 10
        Serie.Header.VisiblePosition = 11
        Num_Albaran.Header.VisiblePosition = 12
        Linea.Header.VisiblePosition = 13
        UltraGridBand1.Columns.AddRange(New Object() {Codigo_Cliente, Fecha_Albaran, Facturado, Nombre_Cliente, Articulo, Descripcion, Codigo_Marca, CodFamilia, CodSubfamilia, Unidades, Total, Serie, Num_Albaran, Linea})
        Me.DeliveryNotesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DeliveryNotesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance27.BackColor = System.Drawing.Color.Lavender
        Appearance27.BackColor2 = System.Drawing.Color.SlateGray
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.FontData.BoldAsString = "True"
        Appearance27.FontData.Name = "Arial"
        Appearance27.FontData.SizeInPoints = 9.0!
        Appearance27.ForeColor = System.Drawing.Color.Black
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DeliveryNotesGrid.DisplayLayout.Override.HeaderAppearance = Appearance27
        Me.DeliveryNotesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DeliveryNotesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance26
        Appearance28.BackColor = System.Drawing.Color.Lavender
        Appearance28.ForeColor = System.Drawing.Color.Black
        Me.DeliveryNotesGrid.DisplayLayout.Override.RowAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.Lavender
        Me.DeliveryNotesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance29
        Me.DeliveryNotesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance25.BackColor = System.Drawing.Color.SlateGray
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Appearance25.ForeColor = System.Drawing.Color.White
        Me.DeliveryNotesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance25
        Me.DeliveryNotesGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryNotesGrid.Location = New System.Drawing.Point(4, 199)
        Me.DeliveryNotesGrid.Name = "Grid"
        Me.DeliveryNotesGrid.Size = New System.Drawing.Size(966, 342)
        Me.DeliveryNotesGrid.TabIndex = 66
        '
        'DeliveryNotesBindingSource
        '
        Me.DeliveryNotesBindingSource.DataMember = "VistaPlusAlbaranesPorCliente"
        Me.DeliveryNotesBindingSource.DataSource = Me.DsAlbaranesGestion
        '
        'DsAlbaranesGestion
        '
        Me.DsAlbaranesGestion.DataSetName = "DsAlbaranesGestion"
        Me.DsAlbaranesGestion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormBusquedaPorConceptos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 634)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormBusquedaPorConceptos"
        Me.Text = "BÚSQUEDA DE DESCRIPCIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InitialCustomerEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.SearchTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialSeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalCustomerEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        CType(Me.DeliveryNotesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InitialCustomerEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents InitialCustomerSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialCustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchDeliveryNotesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalCustomerEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalCustomerLabel As System.Windows.Forms.Label
    Friend WithEvents FinalCustomerSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalCustomerNameLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FinalSeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalSeriesDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InitialSeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialSeriesDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SearchTextLabel As System.Windows.Forms.Label
    Friend WithEvents DeliveryNoteOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents DsAlbaranesGestion As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents DeliveryNotesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DeliveryNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FinalSeriesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialSeriesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor

End Class
