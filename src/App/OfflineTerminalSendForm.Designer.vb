<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfflineTerminalSendForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TermOfflineCAT", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServidorSQLCAT")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstanciaSQLCAT")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsuarioCAT")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PasswordCAT")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoSQLCAT")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoConexionSQLCAT")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.HospitalityGeneralGroup = New System.Windows.Forms.GroupBox
        Me.NightclubList = New System.Windows.Forms.CheckedListBox
        Me.HospitalityGeneralList = New System.Windows.Forms.CheckedListBox
        Me.HospitalityGeneralNoneButton = New CapaUtil.TellaNoBotonClick
        Me.HospitalityGeneralAllButton = New CapaUtil.TellaNoBotonClick
        Me.HospitalityItemsGroup = New System.Windows.Forms.GroupBox
        Me.AutoProfilesCheck = New CapaUtil.TellaNoEditorCheck
        Me.HospitalityItemOption = New CapaUtil.TellaNoEditorOption
        Me.HospitalityLinesList = New System.Windows.Forms.CheckedListBox
        Me.HospitalityItemsList = New System.Windows.Forms.CheckedListBox
        Me.HospitalityItemsNoneButton = New CapaUtil.TellaNoBotonClick
        Me.HospitalityItemsAllButton = New CapaUtil.TellaNoBotonClick
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RetailGeneralList = New System.Windows.Forms.CheckedListBox
        Me.RetailGeneralNoneButton = New CapaUtil.TellaNoBotonClick
        Me.RetailGeneralAllButton = New CapaUtil.TellaNoBotonClick
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RetailItemOption = New CapaUtil.TellaNoEditorOption
        Me.RetailLinesList = New System.Windows.Forms.CheckedListBox
        Me.RetailItemsList = New System.Windows.Forms.CheckedListBox
        Me.RetailItemsNoneButton = New CapaUtil.TellaNoBotonClick
        Me.RetailItemsAllButton = New CapaUtil.TellaNoBotonClick
        Me.RetailManagementGroup = New System.Windows.Forms.GroupBox
        Me.RetailManagementNoneButton = New CapaUtil.TellaNoBotonClick
        Me.RetailManagementAllButton = New CapaUtil.TellaNoBotonClick
        Me.RetailManagementList = New System.Windows.Forms.CheckedListBox
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.BakeryManagementNoneButton = New CapaUtil.TellaNoBotonClick
        Me.BakeryManagementAllButton = New CapaUtil.TellaNoBotonClick
        Me.BakeryManagementList = New System.Windows.Forms.CheckedListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BakeryGeneralList = New System.Windows.Forms.CheckedListBox
        Me.BakeryGeneralNoneButton = New CapaUtil.TellaNoBotonClick
        Me.BakeryGeneralAllButton = New CapaUtil.TellaNoBotonClick
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BakeryItemOption = New CapaUtil.TellaNoEditorOption
        Me.BakeryLinesList = New System.Windows.Forms.CheckedListBox
        Me.BakeryItemsList = New System.Windows.Forms.CheckedListBox
        Me.BakeryItemsNoneButton = New CapaUtil.TellaNoBotonClick
        Me.BakeryItemsAllButton = New CapaUtil.TellaNoBotonClick
        Me.HairdressingTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HairdressingGeneralList = New System.Windows.Forms.CheckedListBox
        Me.HairdressingGeneralNoneButton = New CapaUtil.TellaNoBotonClick
        Me.HairdressingGeneralAllButton = New CapaUtil.TellaNoBotonClick
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.HairdressingItemOption = New CapaUtil.TellaNoEditorOption
        Me.HairdressingLinesList = New System.Windows.Forms.CheckedListBox
        Me.HairdressingItemsList = New System.Windows.Forms.CheckedListBox
        Me.HairdressingItemsNoneButton = New CapaUtil.TellaNoBotonClick
        Me.HairdressingItemsAllButton = New CapaUtil.TellaNoBotonClick
        Me.HairdressingManagementGroup = New System.Windows.Forms.GroupBox
        Me.HairdressingManagementNoneButton = New CapaUtil.TellaNoBotonClick
        Me.HairdressingManagementAllButton = New CapaUtil.TellaNoBotonClick
        Me.HairdressingManagementList = New System.Windows.Forms.CheckedListBox
        Me.TailoringTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TailoringGeneralList = New System.Windows.Forms.CheckedListBox
        Me.TailoringGeneralNoneButton = New CapaUtil.TellaNoBotonClick
        Me.TailoringGeneralAllButton = New CapaUtil.TellaNoBotonClick
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TailoringItemOption = New CapaUtil.TellaNoEditorOption
        Me.TailoringLinesList = New System.Windows.Forms.CheckedListBox
        Me.TailoringItemsList = New System.Windows.Forms.CheckedListBox
        Me.TailoringItemsNoneButton = New CapaUtil.TellaNoBotonClick
        Me.TailoringItemsAllButton = New CapaUtil.TellaNoBotonClick
        Me.TailoringManagementGroup = New System.Windows.Forms.GroupBox
        Me.TailoringManagementNoneButton = New CapaUtil.TellaNoBotonClick
        Me.TailoringManagementAllButton = New CapaUtil.TellaNoBotonClick
        Me.TailoringManagementList = New System.Windows.Forms.CheckedListBox
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SendButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.NoneTerminalsButton = New CapaUtil.TellaNoBotonClick
        Me.AllTerminalsButton = New CapaUtil.TellaNoBotonClick
        Me.TerminalSelectionPanel = New System.Windows.Forms.Panel
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalsDataSet = New CapaDatos_Comunicaciones.DsComuOfflineCAT
        Me.Label2 = New System.Windows.Forms.Label
        Me.ClearLogButton = New CapaRecursos.BotonNaranja
        Me.ShowLogItemButton = New CapaRecursos.BotonNaranja
        Me.Label1 = New System.Windows.Forms.Label
        Me.MessagesListBox = New System.Windows.Forms.ListBox
        Me.DataPanel = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.SharedGeneralList = New System.Windows.Forms.CheckedListBox
        Me.TellaNoBotonSinFoco1 = New CapaUtil.TellaNoBotonClick
        Me.SharedGeneralAllButtonTwo = New CapaUtil.TellaNoBotonClick
        Me.SharedItemOptionTwo = New CapaUtil.TellaNoEditorOption
        Me.SharedLinesListTwo = New System.Windows.Forms.CheckedListBox
        Me.SharedItemsListTwo = New System.Windows.Forms.CheckedListBox
        Me.TellaNoBotonSinFoco3 = New CapaUtil.TellaNoBotonClick
        Me.SharedItemsAllButtonTwo = New CapaUtil.TellaNoBotonClick
        Me.SharedManagementNoneButtonTwo = New CapaUtil.TellaNoBotonClick
        Me.SharedManagementAllButtonTwo = New CapaUtil.TellaNoBotonClick
        Me.SharedManagementListTwo = New System.Windows.Forms.CheckedListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.HospitalityGeneralGroup.SuspendLayout()
        Me.HospitalityItemsGroup.SuspendLayout()
        CType(Me.HospitalityItemOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.RetailItemOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RetailManagementGroup.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BakeryItemOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HairdressingTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.HairdressingItemOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HairdressingManagementGroup.SuspendLayout()
        Me.TailoringTabPage.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.TailoringItemOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TailoringManagementGroup.SuspendLayout()
        Me.TerminalSelectionPanel.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.DataTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataTabs.SuspendLayout()
        CType(Me.SharedItemOptionTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SendButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 654)
        Me.PanelPie.Size = New System.Drawing.Size(988, 50)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.DataPanel)
        Me.PanelPpal.Controls.Add(Me.TerminalSelectionPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.TerminalSelectionPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DataPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.HospitalityGeneralGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.HospitalityItemsGroup)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(948, 303)
        '
        'HospitalityGeneralGroup
        '
        Me.HospitalityGeneralGroup.BackColor = System.Drawing.Color.White
        Me.HospitalityGeneralGroup.Controls.Add(Me.NightclubList)
        Me.HospitalityGeneralGroup.Controls.Add(Me.HospitalityGeneralList)
        Me.HospitalityGeneralGroup.Controls.Add(Me.HospitalityGeneralNoneButton)
        Me.HospitalityGeneralGroup.Controls.Add(Me.HospitalityGeneralAllButton)
        Me.HospitalityGeneralGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityGeneralGroup.Location = New System.Drawing.Point(13, 8)
        Me.HospitalityGeneralGroup.Name = "gp_generales"
        Me.HospitalityGeneralGroup.Size = New System.Drawing.Size(367, 289)
        Me.HospitalityGeneralGroup.TabIndex = 67
        Me.HospitalityGeneralGroup.TabStop = False
        Me.HospitalityGeneralGroup.Text = "Datos Generales"
        '
        'NightclubList
        '
        Me.NightclubList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NightclubList.CheckOnClick = True
        Me.NightclubList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NightclubList.FormattingEnabled = True
        Me.NightclubList.Items.AddRange(New Object() {"Relaciones Públicas"})
        Me.NightclubList.Location = New System.Drawing.Point(6, 197)
        Me.NightclubList.Name = "chk_discotecas"
        Me.NightclubList.Size = New System.Drawing.Size(144, 16)
        Me.NightclubList.TabIndex = 63
        '
        'HospitalityGeneralList
        '
        Me.HospitalityGeneralList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HospitalityGeneralList.CheckOnClick = True
        Me.HospitalityGeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityGeneralList.FormattingEnabled = True
        Me.HospitalityGeneralList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Salones", "Clientes", "Empleados", "Turnos", "Botonera", "Calles", "Idiomas de Documento", "Alérgenos"})
        Me.HospitalityGeneralList.Location = New System.Drawing.Point(6, 19)
        Me.HospitalityGeneralList.Name = "chk_datosgen"
        Me.HospitalityGeneralList.Size = New System.Drawing.Size(179, 176)
        Me.HospitalityGeneralList.TabIndex = 62
        '
        'HospitalityGeneralNoneButton
        '
        Me.HospitalityGeneralNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityGeneralNoneButton.CausesValidation = False
        Me.HospitalityGeneralNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityGeneralNoneButton.Location = New System.Drawing.Point(313, 251)
        Me.HospitalityGeneralNoneButton.Name = "btn_ninguno_datosgen"
        Me.HospitalityGeneralNoneButton.Size = New System.Drawing.Size(43, 32)
        Me.HospitalityGeneralNoneButton.TabIndex = 61
        Me.HospitalityGeneralNoneButton.TabStop = False
        Me.HospitalityGeneralNoneButton.Tag = "2"
        Me.HospitalityGeneralNoneButton.Text = "N"
        Me.HospitalityGeneralNoneButton.UseVisualStyleBackColor = True
        '
        'HospitalityGeneralAllButton
        '
        Me.HospitalityGeneralAllButton.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityGeneralAllButton.CausesValidation = False
        Me.HospitalityGeneralAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityGeneralAllButton.Location = New System.Drawing.Point(264, 251)
        Me.HospitalityGeneralAllButton.Name = "btn_todo_datosgen"
        Me.HospitalityGeneralAllButton.Size = New System.Drawing.Size(43, 32)
        Me.HospitalityGeneralAllButton.TabIndex = 60
        Me.HospitalityGeneralAllButton.TabStop = False
        Me.HospitalityGeneralAllButton.Tag = "2"
        Me.HospitalityGeneralAllButton.Text = "T"
        Me.HospitalityGeneralAllButton.UseVisualStyleBackColor = True
        '
        'HospitalityItemsGroup
        '
        Me.HospitalityItemsGroup.BackColor = System.Drawing.Color.White
        Me.HospitalityItemsGroup.Controls.Add(Me.AutoProfilesCheck)
        Me.HospitalityItemsGroup.Controls.Add(Me.HospitalityItemOption)
        Me.HospitalityItemsGroup.Controls.Add(Me.HospitalityLinesList)
        Me.HospitalityItemsGroup.Controls.Add(Me.HospitalityItemsList)
        Me.HospitalityItemsGroup.Controls.Add(Me.HospitalityItemsNoneButton)
        Me.HospitalityItemsGroup.Controls.Add(Me.HospitalityItemsAllButton)
        Me.HospitalityItemsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityItemsGroup.Location = New System.Drawing.Point(386, 8)
        Me.HospitalityItemsGroup.Name = "gp_articulos"
        Me.HospitalityItemsGroup.Size = New System.Drawing.Size(559, 289)
        Me.HospitalityItemsGroup.TabIndex = 67
        Me.HospitalityItemsGroup.TabStop = False
        Me.HospitalityItemsGroup.Text = "Datos de Artículos"
        '
        'AutoProfilesCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Me.AutoProfilesCheck.Appearance = Appearance1
        Me.AutoProfilesCheck.BackColor = System.Drawing.Color.Transparent
        Me.AutoProfilesCheck.BitArray = 1
        Me.AutoProfilesCheck.BitAsociado = 0
        Me.AutoProfilesCheck.BloquearEdicion = False
        Me.AutoProfilesCheck.Checked = True
        Me.AutoProfilesCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoProfilesCheck.Location = New System.Drawing.Point(220, 180)
        Me.AutoProfilesCheck.Name = "chk_perfiles_auto"
        Me.AutoProfilesCheck.Size = New System.Drawing.Size(323, 18)
        Me.AutoProfilesCheck.TabIndex = 86
        Me.AutoProfilesCheck.Text = "Selección de Perfiles de Terminal Automática"
        '
        'HospitalityItemOption
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.HospitalityItemOption.Appearance = Appearance2
        Me.HospitalityItemOption.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityItemOption.BloquearEdicion = False
        Me.HospitalityItemOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.HospitalityItemOption.CheckedIndex = 1
        Me.HospitalityItemOption.ItemAppearance = Appearance3
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Artículos General"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Artículos Modificados"
        Me.HospitalityItemOption.Items.Add(ValueListItem1)
        Me.HospitalityItemOption.Items.Add(ValueListItem2)
        Me.HospitalityItemOption.Location = New System.Drawing.Point(220, 17)
        Me.HospitalityItemOption.Name = "opt_art"
        Me.HospitalityItemOption.Size = New System.Drawing.Size(157, 34)
        Me.HospitalityItemOption.TabIndex = 68
        Me.HospitalityItemOption.Text = "Artículos Modificados"
        Me.HospitalityItemOption.Visible = False
        '
        'HospitalityLinesList
        '
        Me.HospitalityLinesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HospitalityLinesList.CheckOnClick = True
        Me.HospitalityLinesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityLinesList.FormattingEnabled = True
        Me.HospitalityLinesList.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Alérgenos"})
        Me.HospitalityLinesList.Location = New System.Drawing.Point(232, 57)
        Me.HospitalityLinesList.Name = "chk_artHOS_lineas"
        Me.HospitalityLinesList.Size = New System.Drawing.Size(208, 96)
        Me.HospitalityLinesList.TabIndex = 67
        Me.HospitalityLinesList.Visible = False
        '
        'HospitalityItemsList
        '
        Me.HospitalityItemsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HospitalityItemsList.CheckOnClick = True
        Me.HospitalityItemsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityItemsList.FormattingEnabled = True
        Me.HospitalityItemsList.Items.AddRange(New Object() {"Artículos Generales", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Comentarios", "Perfiles de Comentarios", "Menús", "Fastfoods", "Maxipantallas", "Familias y Subfamilias", "Proveedores", "Sugerencias", "Idiomas Artículos", "Packs", "Artículos Carta Eletrónica", "Perfiles de Suplemento"})
        Me.HospitalityItemsList.Location = New System.Drawing.Point(5, 17)
        Me.HospitalityItemsList.Name = "chk_articulos"
        Me.HospitalityItemsList.Size = New System.Drawing.Size(209, 256)
        Me.HospitalityItemsList.TabIndex = 64
        '
        'HospitalityItemsNoneButton
        '
        Me.HospitalityItemsNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityItemsNoneButton.CausesValidation = False
        Me.HospitalityItemsNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityItemsNoneButton.Location = New System.Drawing.Point(509, 251)
        Me.HospitalityItemsNoneButton.Name = "btn_ninguno_articulos"
        Me.HospitalityItemsNoneButton.Size = New System.Drawing.Size(43, 32)
        Me.HospitalityItemsNoneButton.TabIndex = 63
        Me.HospitalityItemsNoneButton.TabStop = False
        Me.HospitalityItemsNoneButton.Tag = "2"
        Me.HospitalityItemsNoneButton.Text = "N"
        Me.HospitalityItemsNoneButton.UseVisualStyleBackColor = True
        '
        'HospitalityItemsAllButton
        '
        Me.HospitalityItemsAllButton.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityItemsAllButton.CausesValidation = False
        Me.HospitalityItemsAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityItemsAllButton.Location = New System.Drawing.Point(461, 251)
        Me.HospitalityItemsAllButton.Name = "btn_todos_articulos"
        Me.HospitalityItemsAllButton.Size = New System.Drawing.Size(43, 32)
        Me.HospitalityItemsAllButton.TabIndex = 62
        Me.HospitalityItemsAllButton.TabStop = False
        Me.HospitalityItemsAllButton.Tag = "2"
        Me.HospitalityItemsAllButton.Text = "T"
        Me.HospitalityItemsAllButton.UseVisualStyleBackColor = True
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl3.Controls.Add(Me.RetailManagementGroup)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(948, 303)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.RetailGeneralList)
        Me.GroupBox6.Controls.Add(Me.RetailGeneralNoneButton)
        Me.GroupBox6.Controls.Add(Me.RetailGeneralAllButton)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(3, 13)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(269, 284)
        Me.GroupBox6.TabIndex = 73
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Datos Generales"
        '
        'RetailGeneralList
        '
        Me.RetailGeneralList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RetailGeneralList.CheckOnClick = True
        Me.RetailGeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailGeneralList.FormattingEnabled = True
        Me.RetailGeneralList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Clientes", "Empleados", "Turnos", "Botonera", "Idiomas de Documento"})
        Me.RetailGeneralList.Location = New System.Drawing.Point(6, 19)
        Me.RetailGeneralList.Name = "chk_datosgen_GEST"
        Me.RetailGeneralList.Size = New System.Drawing.Size(171, 128)
        Me.RetailGeneralList.TabIndex = 62
        '
        'RetailGeneralNoneButton
        '
        Me.RetailGeneralNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.RetailGeneralNoneButton.CausesValidation = False
        Me.RetailGeneralNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailGeneralNoneButton.Location = New System.Drawing.Point(228, 241)
        Me.RetailGeneralNoneButton.Name = "btn_nogen_GEST"
        Me.RetailGeneralNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.RetailGeneralNoneButton.TabIndex = 61
        Me.RetailGeneralNoneButton.TabStop = False
        Me.RetailGeneralNoneButton.Tag = "2"
        Me.RetailGeneralNoneButton.Text = "N"
        Me.RetailGeneralNoneButton.UseVisualStyleBackColor = True
        '
        'RetailGeneralAllButton
        '
        Me.RetailGeneralAllButton.BackColor = System.Drawing.Color.Transparent
        Me.RetailGeneralAllButton.CausesValidation = False
        Me.RetailGeneralAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailGeneralAllButton.Location = New System.Drawing.Point(187, 241)
        Me.RetailGeneralAllButton.Name = "btn_gen_GEST"
        Me.RetailGeneralAllButton.Size = New System.Drawing.Size(35, 32)
        Me.RetailGeneralAllButton.TabIndex = 60
        Me.RetailGeneralAllButton.TabStop = False
        Me.RetailGeneralAllButton.Tag = "2"
        Me.RetailGeneralAllButton.Text = "T"
        Me.RetailGeneralAllButton.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.RetailItemOption)
        Me.GroupBox7.Controls.Add(Me.RetailLinesList)
        Me.GroupBox7.Controls.Add(Me.RetailItemsList)
        Me.GroupBox7.Controls.Add(Me.RetailItemsNoneButton)
        Me.GroupBox7.Controls.Add(Me.RetailItemsAllButton)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(278, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(412, 284)
        Me.GroupBox7.TabIndex = 72
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Datos de Artículos"
        '
        'RetailItemOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RetailItemOption.Appearance = Appearance4
        Me.RetailItemOption.BackColor = System.Drawing.Color.Transparent
        Me.RetailItemOption.BloquearEdicion = False
        Me.RetailItemOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.RetailItemOption.CheckedIndex = 1
        Me.RetailItemOption.ItemAppearance = Appearance5
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "Artículos General"
        ValueListItem4.DataValue = CType(1, Short)
        ValueListItem4.DisplayText = "Artículos Modificados"
        Me.RetailItemOption.Items.Add(ValueListItem3)
        Me.RetailItemOption.Items.Add(ValueListItem4)
        Me.RetailItemOption.Location = New System.Drawing.Point(222, 19)
        Me.RetailItemOption.Name = "opt_artGEST"
        Me.RetailItemOption.Size = New System.Drawing.Size(157, 34)
        Me.RetailItemOption.TabIndex = 70
        Me.RetailItemOption.Text = "Artículos Modificados"
        Me.RetailItemOption.Visible = False
        '
        'RetailLinesList
        '
        Me.RetailLinesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RetailLinesList.CheckOnClick = True
        Me.RetailLinesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailLinesList.FormattingEnabled = True
        Me.RetailLinesList.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Líneas de Tarifas"})
        Me.RetailLinesList.Location = New System.Drawing.Point(234, 59)
        Me.RetailLinesList.Name = "chk_artGEST_lineas"
        Me.RetailLinesList.Size = New System.Drawing.Size(145, 96)
        Me.RetailLinesList.TabIndex = 69
        Me.RetailLinesList.Visible = False
        '
        'RetailItemsList
        '
        Me.RetailItemsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RetailItemsList.CheckOnClick = True
        Me.RetailItemsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailItemsList.FormattingEnabled = True
        Me.RetailItemsList.Items.AddRange(New Object() {"Artículos Generales", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Maxipantallas", "Familias y Subfamilias", "Proveedores", "Idiomas Artículos", "Packs"})
        Me.RetailItemsList.Location = New System.Drawing.Point(5, 19)
        Me.RetailItemsList.Name = "chk_articulos_GEST"
        Me.RetailItemsList.Size = New System.Drawing.Size(211, 176)
        Me.RetailItemsList.TabIndex = 64
        '
        'RetailItemsNoneButton
        '
        Me.RetailItemsNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.RetailItemsNoneButton.CausesValidation = False
        Me.RetailItemsNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailItemsNoneButton.Location = New System.Drawing.Point(371, 241)
        Me.RetailItemsNoneButton.Name = "btn_noarti_GEST"
        Me.RetailItemsNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.RetailItemsNoneButton.TabIndex = 63
        Me.RetailItemsNoneButton.TabStop = False
        Me.RetailItemsNoneButton.Tag = "2"
        Me.RetailItemsNoneButton.Text = "N"
        Me.RetailItemsNoneButton.UseVisualStyleBackColor = True
        '
        'RetailItemsAllButton
        '
        Me.RetailItemsAllButton.BackColor = System.Drawing.Color.Transparent
        Me.RetailItemsAllButton.CausesValidation = False
        Me.RetailItemsAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailItemsAllButton.Location = New System.Drawing.Point(330, 241)
        Me.RetailItemsAllButton.Name = "btn_arti_GEST"
        Me.RetailItemsAllButton.Size = New System.Drawing.Size(35, 32)
        Me.RetailItemsAllButton.TabIndex = 62
        Me.RetailItemsAllButton.TabStop = False
        Me.RetailItemsAllButton.Tag = "2"
        Me.RetailItemsAllButton.Text = "T"
        Me.RetailItemsAllButton.UseVisualStyleBackColor = True
        '
        'RetailManagementGroup
        '
        Me.RetailManagementGroup.BackColor = System.Drawing.Color.White
        Me.RetailManagementGroup.Controls.Add(Me.RetailManagementNoneButton)
        Me.RetailManagementGroup.Controls.Add(Me.RetailManagementAllButton)
        Me.RetailManagementGroup.Controls.Add(Me.RetailManagementList)
        Me.RetailManagementGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailManagementGroup.Location = New System.Drawing.Point(696, 13)
        Me.RetailManagementGroup.Name = "gp_gestion"
        Me.RetailManagementGroup.Size = New System.Drawing.Size(249, 284)
        Me.RetailManagementGroup.TabIndex = 69
        Me.RetailManagementGroup.TabStop = False
        Me.RetailManagementGroup.Text = "Datos Gestión"
        '
        'RetailManagementNoneButton
        '
        Me.RetailManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.RetailManagementNoneButton.CausesValidation = False
        Me.RetailManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailManagementNoneButton.Location = New System.Drawing.Point(208, 241)
        Me.RetailManagementNoneButton.Name = "btn_nogest_GEST"
        Me.RetailManagementNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.RetailManagementNoneButton.TabIndex = 61
        Me.RetailManagementNoneButton.TabStop = False
        Me.RetailManagementNoneButton.Tag = "2"
        Me.RetailManagementNoneButton.Text = "N"
        Me.RetailManagementNoneButton.UseVisualStyleBackColor = True
        '
        'RetailManagementAllButton
        '
        Me.RetailManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.RetailManagementAllButton.CausesValidation = False
        Me.RetailManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailManagementAllButton.Location = New System.Drawing.Point(167, 241)
        Me.RetailManagementAllButton.Name = "btn_gest_GEST"
        Me.RetailManagementAllButton.Size = New System.Drawing.Size(35, 32)
        Me.RetailManagementAllButton.TabIndex = 60
        Me.RetailManagementAllButton.TabStop = False
        Me.RetailManagementAllButton.Tag = "2"
        Me.RetailManagementAllButton.Text = "T"
        Me.RetailManagementAllButton.UseVisualStyleBackColor = True
        '
        'RetailManagementList
        '
        Me.RetailManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RetailManagementList.CheckOnClick = True
        Me.RetailManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailManagementList.FormattingEnabled = True
        Me.RetailManagementList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas de Facturación"})
        Me.RetailManagementList.Location = New System.Drawing.Point(6, 19)
        Me.RetailManagementList.Name = "chk_gestion_GEST"
        Me.RetailManagementList.Size = New System.Drawing.Size(170, 176)
        Me.RetailManagementList.TabIndex = 11
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(948, 303)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.BakeryManagementNoneButton)
        Me.GroupBox5.Controls.Add(Me.BakeryManagementAllButton)
        Me.GroupBox5.Controls.Add(Me.BakeryManagementList)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(648, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(281, 288)
        Me.GroupBox5.TabIndex = 73
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Datos Gestión"
        '
        'BakeryManagementNoneButton
        '
        Me.BakeryManagementNoneButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BakeryManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.BakeryManagementNoneButton.CausesValidation = False
        Me.BakeryManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryManagementNoneButton.Location = New System.Drawing.Point(240, 250)
        Me.BakeryManagementNoneButton.Name = "btn_nogest_PAN"
        Me.BakeryManagementNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.BakeryManagementNoneButton.TabIndex = 61
        Me.BakeryManagementNoneButton.TabStop = False
        Me.BakeryManagementNoneButton.Tag = "2"
        Me.BakeryManagementNoneButton.Text = "N"
        Me.BakeryManagementNoneButton.UseVisualStyleBackColor = True
        '
        'BakeryManagementAllButton
        '
        Me.BakeryManagementAllButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BakeryManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.BakeryManagementAllButton.CausesValidation = False
        Me.BakeryManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryManagementAllButton.Location = New System.Drawing.Point(199, 250)
        Me.BakeryManagementAllButton.Name = "btn_gest_PAN"
        Me.BakeryManagementAllButton.Size = New System.Drawing.Size(35, 32)
        Me.BakeryManagementAllButton.TabIndex = 60
        Me.BakeryManagementAllButton.TabStop = False
        Me.BakeryManagementAllButton.Tag = "2"
        Me.BakeryManagementAllButton.Text = "T"
        Me.BakeryManagementAllButton.UseVisualStyleBackColor = True
        '
        'BakeryManagementList
        '
        Me.BakeryManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BakeryManagementList.CheckOnClick = True
        Me.BakeryManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryManagementList.FormattingEnabled = True
        Me.BakeryManagementList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas de Facturación"})
        Me.BakeryManagementList.Location = New System.Drawing.Point(6, 19)
        Me.BakeryManagementList.Name = "chk_gestion_PAN"
        Me.BakeryManagementList.Size = New System.Drawing.Size(170, 192)
        Me.BakeryManagementList.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.BakeryGeneralList)
        Me.GroupBox1.Controls.Add(Me.BakeryGeneralNoneButton)
        Me.GroupBox1.Controls.Add(Me.BakeryGeneralAllButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(228, 288)
        Me.GroupBox1.TabIndex = 71
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'BakeryGeneralList
        '
        Me.BakeryGeneralList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BakeryGeneralList.CheckOnClick = True
        Me.BakeryGeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryGeneralList.FormattingEnabled = True
        Me.BakeryGeneralList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Salones", "Clientes", "Empleados", "Turnos", "Botonera", "Calles", "Zonas", "Idiomas de Documento"})
        Me.BakeryGeneralList.Location = New System.Drawing.Point(6, 19)
        Me.BakeryGeneralList.Name = "chk_datosgen_PAN"
        Me.BakeryGeneralList.Size = New System.Drawing.Size(175, 176)
        Me.BakeryGeneralList.TabIndex = 62
        '
        'BakeryGeneralNoneButton
        '
        Me.BakeryGeneralNoneButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BakeryGeneralNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.BakeryGeneralNoneButton.CausesValidation = False
        Me.BakeryGeneralNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryGeneralNoneButton.Location = New System.Drawing.Point(187, 250)
        Me.BakeryGeneralNoneButton.Name = "btn_nogen_PAN"
        Me.BakeryGeneralNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.BakeryGeneralNoneButton.TabIndex = 61
        Me.BakeryGeneralNoneButton.TabStop = False
        Me.BakeryGeneralNoneButton.Tag = "2"
        Me.BakeryGeneralNoneButton.Text = "N"
        Me.BakeryGeneralNoneButton.UseVisualStyleBackColor = True
        '
        'BakeryGeneralAllButton
        '
        Me.BakeryGeneralAllButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BakeryGeneralAllButton.BackColor = System.Drawing.Color.Transparent
        Me.BakeryGeneralAllButton.CausesValidation = False
        Me.BakeryGeneralAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryGeneralAllButton.Location = New System.Drawing.Point(146, 250)
        Me.BakeryGeneralAllButton.Name = "btn_gen_PAN"
        Me.BakeryGeneralAllButton.Size = New System.Drawing.Size(35, 32)
        Me.BakeryGeneralAllButton.TabIndex = 60
        Me.BakeryGeneralAllButton.TabStop = False
        Me.BakeryGeneralAllButton.Tag = "2"
        Me.BakeryGeneralAllButton.Text = "T"
        Me.BakeryGeneralAllButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.BakeryItemOption)
        Me.GroupBox2.Controls.Add(Me.BakeryLinesList)
        Me.GroupBox2.Controls.Add(Me.BakeryItemsList)
        Me.GroupBox2.Controls.Add(Me.BakeryItemsNoneButton)
        Me.GroupBox2.Controls.Add(Me.BakeryItemsAllButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(237, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(405, 288)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de Artículos"
        '
        'BakeryItemOption
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.BakeryItemOption.Appearance = Appearance6
        Me.BakeryItemOption.BackColor = System.Drawing.Color.Transparent
        Me.BakeryItemOption.BloquearEdicion = False
        Me.BakeryItemOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.BakeryItemOption.CheckedIndex = 1
        Me.BakeryItemOption.ItemAppearance = Appearance7
        ValueListItem5.DataValue = CType(0, Short)
        ValueListItem5.DisplayText = "Artículos General"
        ValueListItem6.DataValue = CType(1, Short)
        ValueListItem6.DisplayText = "Artículos Modificados"
        Me.BakeryItemOption.Items.Add(ValueListItem5)
        Me.BakeryItemOption.Items.Add(ValueListItem6)
        Me.BakeryItemOption.Location = New System.Drawing.Point(215, 19)
        Me.BakeryItemOption.Name = "opt_artPAN"
        Me.BakeryItemOption.Size = New System.Drawing.Size(157, 34)
        Me.BakeryItemOption.TabIndex = 70
        Me.BakeryItemOption.Text = "Artículos Modificados"
        Me.BakeryItemOption.Visible = False
        '
        'BakeryLinesList
        '
        Me.BakeryLinesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BakeryLinesList.CheckOnClick = True
        Me.BakeryLinesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryLinesList.FormattingEnabled = True
        Me.BakeryLinesList.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Líneas de Tarifas", "Alérgenos"})
        Me.BakeryLinesList.Location = New System.Drawing.Point(227, 59)
        Me.BakeryLinesList.Name = "chk_artPAN_lineas"
        Me.BakeryLinesList.Size = New System.Drawing.Size(145, 128)
        Me.BakeryLinesList.TabIndex = 69
        Me.BakeryLinesList.Visible = False
        '
        'BakeryItemsList
        '
        Me.BakeryItemsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BakeryItemsList.CheckOnClick = True
        Me.BakeryItemsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryItemsList.FormattingEnabled = True
        Me.BakeryItemsList.Items.AddRange(New Object() {"Artículos Generales", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Comentarios", "Perfiles de Comentarios", "Menús", "Fastfoods", "Maxipantallas", "Familias y Subfamilias", "Proveedores", "Sugerencias", "Idiomas Artículos", "Packs", "Perfiles de Suplemento"})
        Me.BakeryItemsList.Location = New System.Drawing.Point(5, 19)
        Me.BakeryItemsList.Name = "chk_articulos_PAN"
        Me.BakeryItemsList.Size = New System.Drawing.Size(204, 240)
        Me.BakeryItemsList.TabIndex = 64
        '
        'BakeryItemsNoneButton
        '
        Me.BakeryItemsNoneButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BakeryItemsNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.BakeryItemsNoneButton.CausesValidation = False
        Me.BakeryItemsNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryItemsNoneButton.Location = New System.Drawing.Point(364, 250)
        Me.BakeryItemsNoneButton.Name = "btn_noarti_PAN"
        Me.BakeryItemsNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.BakeryItemsNoneButton.TabIndex = 63
        Me.BakeryItemsNoneButton.TabStop = False
        Me.BakeryItemsNoneButton.Tag = "2"
        Me.BakeryItemsNoneButton.Text = "N"
        Me.BakeryItemsNoneButton.UseVisualStyleBackColor = True
        '
        'BakeryItemsAllButton
        '
        Me.BakeryItemsAllButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BakeryItemsAllButton.BackColor = System.Drawing.Color.Transparent
        Me.BakeryItemsAllButton.CausesValidation = False
        Me.BakeryItemsAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryItemsAllButton.Location = New System.Drawing.Point(323, 250)
        Me.BakeryItemsAllButton.Name = "btn_arti_PAN"
        Me.BakeryItemsAllButton.Size = New System.Drawing.Size(35, 32)
        Me.BakeryItemsAllButton.TabIndex = 62
        Me.BakeryItemsAllButton.TabStop = False
        Me.BakeryItemsAllButton.Tag = "2"
        Me.BakeryItemsAllButton.Text = "T"
        Me.BakeryItemsAllButton.UseVisualStyleBackColor = True
        '
        'HairdressingTabPage
        '
        Me.HairdressingTabPage.Controls.Add(Me.GroupBox3)
        Me.HairdressingTabPage.Controls.Add(Me.GroupBox4)
        Me.HairdressingTabPage.Controls.Add(Me.HairdressingManagementGroup)
        Me.HairdressingTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.HairdressingTabPage.Name = "UltraTabPageControl4"
        Me.HairdressingTabPage.Size = New System.Drawing.Size(948, 303)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.HairdressingGeneralList)
        Me.GroupBox3.Controls.Add(Me.HairdressingGeneralNoneButton)
        Me.GroupBox3.Controls.Add(Me.HairdressingGeneralAllButton)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 277)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Datos Generales"
        '
        'HairdressingGeneralList
        '
        Me.HairdressingGeneralList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HairdressingGeneralList.CheckOnClick = True
        Me.HairdressingGeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingGeneralList.FormattingEnabled = True
        Me.HairdressingGeneralList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Clientes", "Empleados", "Turnos", "Botonera", "Fichas Técnicas", "Idiomas de Documento"})
        Me.HairdressingGeneralList.Location = New System.Drawing.Point(6, 19)
        Me.HairdressingGeneralList.Name = "chk_datosgen_PEL"
        Me.HairdressingGeneralList.Size = New System.Drawing.Size(182, 144)
        Me.HairdressingGeneralList.TabIndex = 62
        '
        'HairdressingGeneralNoneButton
        '
        Me.HairdressingGeneralNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingGeneralNoneButton.CausesValidation = False
        Me.HairdressingGeneralNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingGeneralNoneButton.Location = New System.Drawing.Point(228, 234)
        Me.HairdressingGeneralNoneButton.Name = "btn_nogen_PEL"
        Me.HairdressingGeneralNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.HairdressingGeneralNoneButton.TabIndex = 61
        Me.HairdressingGeneralNoneButton.TabStop = False
        Me.HairdressingGeneralNoneButton.Tag = "2"
        Me.HairdressingGeneralNoneButton.Text = "N"
        Me.HairdressingGeneralNoneButton.UseVisualStyleBackColor = True
        '
        'HairdressingGeneralAllButton
        '
        Me.HairdressingGeneralAllButton.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingGeneralAllButton.CausesValidation = False
        Me.HairdressingGeneralAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingGeneralAllButton.Location = New System.Drawing.Point(187, 234)
        Me.HairdressingGeneralAllButton.Name = "btn_gen_PEL"
        Me.HairdressingGeneralAllButton.Size = New System.Drawing.Size(35, 32)
        Me.HairdressingGeneralAllButton.TabIndex = 60
        Me.HairdressingGeneralAllButton.TabStop = False
        Me.HairdressingGeneralAllButton.Tag = "2"
        Me.HairdressingGeneralAllButton.Text = "T"
        Me.HairdressingGeneralAllButton.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.HairdressingItemOption)
        Me.GroupBox4.Controls.Add(Me.HairdressingLinesList)
        Me.GroupBox4.Controls.Add(Me.HairdressingItemsList)
        Me.GroupBox4.Controls.Add(Me.HairdressingItemsNoneButton)
        Me.GroupBox4.Controls.Add(Me.HairdressingItemsAllButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(278, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(412, 277)
        Me.GroupBox4.TabIndex = 75
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Datos de Artículos"
        '
        'HairdressingItemOption
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.HairdressingItemOption.Appearance = Appearance8
        Me.HairdressingItemOption.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingItemOption.BloquearEdicion = False
        Me.HairdressingItemOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.HairdressingItemOption.CheckedIndex = 1
        Me.HairdressingItemOption.ItemAppearance = Appearance9
        ValueListItem7.DataValue = CType(0, Short)
        ValueListItem7.DisplayText = "Artículos General"
        ValueListItem8.DataValue = CType(1, Short)
        ValueListItem8.DisplayText = "Artículos Modificados"
        Me.HairdressingItemOption.Items.Add(ValueListItem7)
        Me.HairdressingItemOption.Items.Add(ValueListItem8)
        Me.HairdressingItemOption.Location = New System.Drawing.Point(178, 19)
        Me.HairdressingItemOption.Name = "opt_artPEL"
        Me.HairdressingItemOption.Size = New System.Drawing.Size(157, 34)
        Me.HairdressingItemOption.TabIndex = 70
        Me.HairdressingItemOption.Text = "Artículos Modificados"
        Me.HairdressingItemOption.Visible = False
        '
        'HairdressingLinesList
        '
        Me.HairdressingLinesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HairdressingLinesList.CheckOnClick = True
        Me.HairdressingLinesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingLinesList.FormattingEnabled = True
        Me.HairdressingLinesList.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Líneas de Tarifas"})
        Me.HairdressingLinesList.Location = New System.Drawing.Point(190, 59)
        Me.HairdressingLinesList.Name = "chk_artPEL_lineas"
        Me.HairdressingLinesList.Size = New System.Drawing.Size(145, 96)
        Me.HairdressingLinesList.TabIndex = 69
        Me.HairdressingLinesList.Visible = False
        '
        'HairdressingItemsList
        '
        Me.HairdressingItemsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HairdressingItemsList.CheckOnClick = True
        Me.HairdressingItemsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingItemsList.FormattingEnabled = True
        Me.HairdressingItemsList.Items.AddRange(New Object() {"Artículos Generales", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Maxipantallas", "Familias y Subfamilias", "Proveedores", "Bonos", "Tratamientos", "Idiomas Artículos"})
        Me.HairdressingItemsList.Location = New System.Drawing.Point(5, 19)
        Me.HairdressingItemsList.Name = "chk_articulos_PEL"
        Me.HairdressingItemsList.Size = New System.Drawing.Size(167, 208)
        Me.HairdressingItemsList.TabIndex = 64
        '
        'HairdressingItemsNoneButton
        '
        Me.HairdressingItemsNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingItemsNoneButton.CausesValidation = False
        Me.HairdressingItemsNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingItemsNoneButton.Location = New System.Drawing.Point(371, 234)
        Me.HairdressingItemsNoneButton.Name = "btn_noarti_PEL"
        Me.HairdressingItemsNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.HairdressingItemsNoneButton.TabIndex = 63
        Me.HairdressingItemsNoneButton.TabStop = False
        Me.HairdressingItemsNoneButton.Tag = "2"
        Me.HairdressingItemsNoneButton.Text = "N"
        Me.HairdressingItemsNoneButton.UseVisualStyleBackColor = True
        '
        'HairdressingItemsAllButton
        '
        Me.HairdressingItemsAllButton.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingItemsAllButton.CausesValidation = False
        Me.HairdressingItemsAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingItemsAllButton.Location = New System.Drawing.Point(330, 234)
        Me.HairdressingItemsAllButton.Name = "btn_arti_PEL"
        Me.HairdressingItemsAllButton.Size = New System.Drawing.Size(35, 32)
        Me.HairdressingItemsAllButton.TabIndex = 62
        Me.HairdressingItemsAllButton.TabStop = False
        Me.HairdressingItemsAllButton.Tag = "2"
        Me.HairdressingItemsAllButton.Text = "T"
        Me.HairdressingItemsAllButton.UseVisualStyleBackColor = True
        '
        'HairdressingManagementGroup
        '
        Me.HairdressingManagementGroup.BackColor = System.Drawing.Color.White
        Me.HairdressingManagementGroup.Controls.Add(Me.HairdressingManagementNoneButton)
        Me.HairdressingManagementGroup.Controls.Add(Me.HairdressingManagementAllButton)
        Me.HairdressingManagementGroup.Controls.Add(Me.HairdressingManagementList)
        Me.HairdressingManagementGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingManagementGroup.Location = New System.Drawing.Point(696, 8)
        Me.HairdressingManagementGroup.Name = "GroupBox8"
        Me.HairdressingManagementGroup.Size = New System.Drawing.Size(249, 277)
        Me.HairdressingManagementGroup.TabIndex = 74
        Me.HairdressingManagementGroup.TabStop = False
        Me.HairdressingManagementGroup.Text = "Datos Gestión"
        '
        'HairdressingManagementNoneButton
        '
        Me.HairdressingManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingManagementNoneButton.CausesValidation = False
        Me.HairdressingManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingManagementNoneButton.Location = New System.Drawing.Point(208, 234)
        Me.HairdressingManagementNoneButton.Name = "btn_nogest_PEL"
        Me.HairdressingManagementNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.HairdressingManagementNoneButton.TabIndex = 61
        Me.HairdressingManagementNoneButton.TabStop = False
        Me.HairdressingManagementNoneButton.Tag = "2"
        Me.HairdressingManagementNoneButton.Text = "N"
        Me.HairdressingManagementNoneButton.UseVisualStyleBackColor = True
        '
        'HairdressingManagementAllButton
        '
        Me.HairdressingManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.HairdressingManagementAllButton.CausesValidation = False
        Me.HairdressingManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingManagementAllButton.Location = New System.Drawing.Point(167, 234)
        Me.HairdressingManagementAllButton.Name = "btn_gest_PEL"
        Me.HairdressingManagementAllButton.Size = New System.Drawing.Size(35, 32)
        Me.HairdressingManagementAllButton.TabIndex = 60
        Me.HairdressingManagementAllButton.TabStop = False
        Me.HairdressingManagementAllButton.Tag = "2"
        Me.HairdressingManagementAllButton.Text = "T"
        Me.HairdressingManagementAllButton.UseVisualStyleBackColor = True
        '
        'HairdressingManagementList
        '
        Me.HairdressingManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HairdressingManagementList.CheckOnClick = True
        Me.HairdressingManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HairdressingManagementList.FormattingEnabled = True
        Me.HairdressingManagementList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas de Facturación"})
        Me.HairdressingManagementList.Location = New System.Drawing.Point(6, 19)
        Me.HairdressingManagementList.Name = "chk_gestion_PEL"
        Me.HairdressingManagementList.Size = New System.Drawing.Size(170, 176)
        Me.HairdressingManagementList.TabIndex = 11
        '
        'TailoringTabPage
        '
        Me.TailoringTabPage.Controls.Add(Me.GroupBox9)
        Me.TailoringTabPage.Controls.Add(Me.GroupBox10)
        Me.TailoringTabPage.Controls.Add(Me.TailoringManagementGroup)
        Me.TailoringTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.TailoringTabPage.Name = "UltraTabPageControl5"
        Me.TailoringTabPage.Size = New System.Drawing.Size(948, 303)
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.TailoringGeneralList)
        Me.GroupBox9.Controls.Add(Me.TailoringGeneralNoneButton)
        Me.GroupBox9.Controls.Add(Me.TailoringGeneralAllButton)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(269, 289)
        Me.GroupBox9.TabIndex = 76
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Datos Generales"
        '
        'TailoringGeneralList
        '
        Me.TailoringGeneralList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TailoringGeneralList.CheckOnClick = True
        Me.TailoringGeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringGeneralList.FormattingEnabled = True
        Me.TailoringGeneralList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Clientes", "Empleados", "Turnos", "Botonera", "Tipo Empleados", "Idiomas de Documento"})
        Me.TailoringGeneralList.Location = New System.Drawing.Point(6, 19)
        Me.TailoringGeneralList.Name = "chk_datosgen_TYC"
        Me.TailoringGeneralList.Size = New System.Drawing.Size(182, 160)
        Me.TailoringGeneralList.TabIndex = 62
        '
        'TailoringGeneralNoneButton
        '
        Me.TailoringGeneralNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.TailoringGeneralNoneButton.CausesValidation = False
        Me.TailoringGeneralNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringGeneralNoneButton.Location = New System.Drawing.Point(228, 244)
        Me.TailoringGeneralNoneButton.Name = "btn_ninTyC_gen"
        Me.TailoringGeneralNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.TailoringGeneralNoneButton.TabIndex = 61
        Me.TailoringGeneralNoneButton.TabStop = False
        Me.TailoringGeneralNoneButton.Tag = "2"
        Me.TailoringGeneralNoneButton.Text = "N"
        Me.TailoringGeneralNoneButton.UseVisualStyleBackColor = True
        '
        'TailoringGeneralAllButton
        '
        Me.TailoringGeneralAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TailoringGeneralAllButton.CausesValidation = False
        Me.TailoringGeneralAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringGeneralAllButton.Location = New System.Drawing.Point(187, 244)
        Me.TailoringGeneralAllButton.Name = "btn_totTyC_gen"
        Me.TailoringGeneralAllButton.Size = New System.Drawing.Size(35, 32)
        Me.TailoringGeneralAllButton.TabIndex = 60
        Me.TailoringGeneralAllButton.TabStop = False
        Me.TailoringGeneralAllButton.Tag = "2"
        Me.TailoringGeneralAllButton.Text = "T"
        Me.TailoringGeneralAllButton.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.TailoringItemOption)
        Me.GroupBox10.Controls.Add(Me.TailoringLinesList)
        Me.GroupBox10.Controls.Add(Me.TailoringItemsList)
        Me.GroupBox10.Controls.Add(Me.TailoringItemsNoneButton)
        Me.GroupBox10.Controls.Add(Me.TailoringItemsAllButton)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(278, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(412, 289)
        Me.GroupBox10.TabIndex = 75
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Datos de Artículos"
        '
        'TailoringItemOption
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TailoringItemOption.Appearance = Appearance10
        Me.TailoringItemOption.BackColor = System.Drawing.Color.Transparent
        Me.TailoringItemOption.BloquearEdicion = False
        Me.TailoringItemOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TailoringItemOption.CheckedIndex = 1
        Me.TailoringItemOption.ItemAppearance = Appearance11
        ValueListItem9.DataValue = CType(0, Short)
        ValueListItem9.DisplayText = "Artículos General"
        ValueListItem10.DataValue = CType(1, Short)
        ValueListItem10.DisplayText = "Artículos Modificados"
        Me.TailoringItemOption.Items.Add(ValueListItem9)
        Me.TailoringItemOption.Items.Add(ValueListItem10)
        Me.TailoringItemOption.Location = New System.Drawing.Point(220, 19)
        Me.TailoringItemOption.Name = "opt_artTyC"
        Me.TailoringItemOption.Size = New System.Drawing.Size(157, 34)
        Me.TailoringItemOption.TabIndex = 70
        Me.TailoringItemOption.Text = "Artículos Modificados"
        Me.TailoringItemOption.Visible = False
        '
        'TailoringLinesList
        '
        Me.TailoringLinesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TailoringLinesList.CheckOnClick = True
        Me.TailoringLinesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringLinesList.FormattingEnabled = True
        Me.TailoringLinesList.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Líneas de Tarifas"})
        Me.TailoringLinesList.Location = New System.Drawing.Point(234, 59)
        Me.TailoringLinesList.Name = "chkartTYC_lineas"
        Me.TailoringLinesList.Size = New System.Drawing.Size(145, 96)
        Me.TailoringLinesList.TabIndex = 69
        Me.TailoringLinesList.Visible = False
        '
        'TailoringItemsList
        '
        Me.TailoringItemsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TailoringItemsList.CheckOnClick = True
        Me.TailoringItemsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringItemsList.FormattingEnabled = True
        Me.TailoringItemsList.Items.AddRange(New Object() {"Artículos Generales", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Maxipantallas", "Familias y Subfamilias", "Proveedores", "Plantilla TyC", "Plantilla de Pedidos y Albaranes", "Temporadas", "Idiomas Artículos"})
        Me.TailoringItemsList.Location = New System.Drawing.Point(5, 19)
        Me.TailoringItemsList.Name = "chk_articulos_TyC"
        Me.TailoringItemsList.Size = New System.Drawing.Size(209, 208)
        Me.TailoringItemsList.TabIndex = 64
        '
        'TailoringItemsNoneButton
        '
        Me.TailoringItemsNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.TailoringItemsNoneButton.CausesValidation = False
        Me.TailoringItemsNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringItemsNoneButton.Location = New System.Drawing.Point(371, 244)
        Me.TailoringItemsNoneButton.Name = "btn_ninTyC_art"
        Me.TailoringItemsNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.TailoringItemsNoneButton.TabIndex = 63
        Me.TailoringItemsNoneButton.TabStop = False
        Me.TailoringItemsNoneButton.Tag = "2"
        Me.TailoringItemsNoneButton.Text = "N"
        Me.TailoringItemsNoneButton.UseVisualStyleBackColor = True
        '
        'TailoringItemsAllButton
        '
        Me.TailoringItemsAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TailoringItemsAllButton.CausesValidation = False
        Me.TailoringItemsAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringItemsAllButton.Location = New System.Drawing.Point(330, 244)
        Me.TailoringItemsAllButton.Name = "btn_totTyC_art"
        Me.TailoringItemsAllButton.Size = New System.Drawing.Size(35, 32)
        Me.TailoringItemsAllButton.TabIndex = 62
        Me.TailoringItemsAllButton.TabStop = False
        Me.TailoringItemsAllButton.Tag = "2"
        Me.TailoringItemsAllButton.Text = "T"
        Me.TailoringItemsAllButton.UseVisualStyleBackColor = True
        '
        'TailoringManagementGroup
        '
        Me.TailoringManagementGroup.BackColor = System.Drawing.Color.White
        Me.TailoringManagementGroup.Controls.Add(Me.TailoringManagementNoneButton)
        Me.TailoringManagementGroup.Controls.Add(Me.TailoringManagementAllButton)
        Me.TailoringManagementGroup.Controls.Add(Me.TailoringManagementList)
        Me.TailoringManagementGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringManagementGroup.Location = New System.Drawing.Point(696, 8)
        Me.TailoringManagementGroup.Name = "GroupBox11"
        Me.TailoringManagementGroup.Size = New System.Drawing.Size(249, 289)
        Me.TailoringManagementGroup.TabIndex = 74
        Me.TailoringManagementGroup.TabStop = False
        Me.TailoringManagementGroup.Text = "Datos Gestión"
        '
        'TailoringManagementNoneButton
        '
        Me.TailoringManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.TailoringManagementNoneButton.CausesValidation = False
        Me.TailoringManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringManagementNoneButton.Location = New System.Drawing.Point(208, 244)
        Me.TailoringManagementNoneButton.Name = "btn_ninTyC_gest"
        Me.TailoringManagementNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.TailoringManagementNoneButton.TabIndex = 61
        Me.TailoringManagementNoneButton.TabStop = False
        Me.TailoringManagementNoneButton.Tag = "2"
        Me.TailoringManagementNoneButton.Text = "N"
        Me.TailoringManagementNoneButton.UseVisualStyleBackColor = True
        '
        'TailoringManagementAllButton
        '
        Me.TailoringManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TailoringManagementAllButton.CausesValidation = False
        Me.TailoringManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringManagementAllButton.Location = New System.Drawing.Point(167, 244)
        Me.TailoringManagementAllButton.Name = "btn_totTyC_gest"
        Me.TailoringManagementAllButton.Size = New System.Drawing.Size(35, 32)
        Me.TailoringManagementAllButton.TabIndex = 60
        Me.TailoringManagementAllButton.TabStop = False
        Me.TailoringManagementAllButton.Tag = "2"
        Me.TailoringManagementAllButton.Text = "T"
        Me.TailoringManagementAllButton.UseVisualStyleBackColor = True
        '
        'TailoringManagementList
        '
        Me.TailoringManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TailoringManagementList.CheckOnClick = True
        Me.TailoringManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TailoringManagementList.FormattingEnabled = True
        Me.TailoringManagementList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas de Facturación"})
        Me.TailoringManagementList.Location = New System.Drawing.Point(6, 19)
        Me.TailoringManagementList.Name = "chk_gestion_TyC"
        Me.TailoringManagementList.Size = New System.Drawing.Size(170, 176)
        Me.TailoringManagementList.TabIndex = 11
        '
        'ProcessingLabel
        '
        Appearance12.BackColor = System.Drawing.Color.Black
        Appearance12.BackColor2 = System.Drawing.Color.Black
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.BorderColor = System.Drawing.Color.Navy
        Appearance12.BorderColor3DBase = System.Drawing.Color.Red
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 12.0!
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance12.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance12
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessingLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProcessingLabel.Location = New System.Drawing.Point(0, 238)
        Me.ProcessingLabel.Name = "lbl_envio"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(471, 32)
        Me.ProcessingLabel.TabIndex = 65
        Me.ProcessingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(262, 8)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(114, 32)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'SendButton
        '
        Me.SendButton.Appearance = Appearance14
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(593, 8)
        Me.SendButton.Name = "btn_enviar"
        Me.SendButton.PressedAppearance = Appearance14
        Me.SendButton.Size = New System.Drawing.Size(114, 32)
        Me.SendButton.TabIndex = 6
        Me.SendButton.Text = "ENVIAR"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance15
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(421, 8)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance15
        Me.HelpButton.Size = New System.Drawing.Size(114, 32)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'NoneTerminalsButton
        '
        Me.NoneTerminalsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NoneTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneTerminalsButton.CausesValidation = False
        Me.NoneTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneTerminalsButton.Location = New System.Drawing.Point(57, 230)
        Me.NoneTerminalsButton.Name = "btn_ningun_term"
        Me.NoneTerminalsButton.Size = New System.Drawing.Size(43, 32)
        Me.NoneTerminalsButton.TabIndex = 82
        Me.NoneTerminalsButton.TabStop = False
        Me.NoneTerminalsButton.Tag = "2"
        Me.NoneTerminalsButton.Text = "N"
        Me.NoneTerminalsButton.UseVisualStyleBackColor = True
        '
        'AllTerminalsButton
        '
        Me.AllTerminalsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AllTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.AllTerminalsButton.CausesValidation = False
        Me.AllTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllTerminalsButton.Location = New System.Drawing.Point(10, 230)
        Me.AllTerminalsButton.Name = "btn_todos_term"
        Me.AllTerminalsButton.Size = New System.Drawing.Size(43, 32)
        Me.AllTerminalsButton.TabIndex = 81
        Me.AllTerminalsButton.TabStop = False
        Me.AllTerminalsButton.Tag = "2"
        Me.AllTerminalsButton.Text = "T"
        Me.AllTerminalsButton.UseVisualStyleBackColor = True
        '
        'TerminalSelectionPanel
        '
        Me.TerminalSelectionPanel.BackColor = System.Drawing.Color.White
        Me.TerminalSelectionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalSelectionPanel.Controls.Add(Me.TerminalsGrid)
        Me.TerminalSelectionPanel.Controls.Add(Me.Label2)
        Me.TerminalSelectionPanel.Controls.Add(Me.NoneTerminalsButton)
        Me.TerminalSelectionPanel.Controls.Add(Me.AllTerminalsButton)
        Me.TerminalSelectionPanel.Location = New System.Drawing.Point(10, 6)
        Me.TerminalSelectionPanel.Name = "PanelSeleccionTerminales"
        Me.TerminalSelectionPanel.Size = New System.Drawing.Size(492, 271)
        Me.TerminalSelectionPanel.TabIndex = 80
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = False
        Me.TerminalsGrid.AsignarLayoutLectura = True
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 126
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 157
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 163
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 167
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 157
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 157
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance16.BackColor = System.Drawing.Color.Lavender
        Appearance16.BackColor2 = System.Drawing.Color.SlateGray
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Appearance16.ForeColor = System.Drawing.Color.Black
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.TerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.Lavender
        Appearance18.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Me.TerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance20.BackColor = System.Drawing.Color.SlateGray
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Me.TerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance20
        Me.TerminalsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalsGrid.Location = New System.Drawing.Point(8, 31)
        Me.TerminalsGrid.Name = "ug_terminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(472, 193)
        Me.TerminalsGrid.TabIndex = 83
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "TermOfflineCAT"
        Me.TerminalsBindingSource.DataSource = Me.TerminalsDataSet
        '
        'TerminalsDataSet
        '
        Me.TerminalsDataSet.DataSetName = "DsComuOfflineCAT"
        Me.TerminalsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(473, 19)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Terminales"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearLogButton
        '
        Me.ClearLogButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLogButton.ConHover = True
        Me.ClearLogButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLogButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.ClearLogButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLogButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.ClearLogButton.Image = Nothing
        Me.ClearLogButton.Location = New System.Drawing.Point(434, 80)
        Me.ClearLogButton.Name = "BotonNaranjaBorrarLog"
        Me.ClearLogButton.Size = New System.Drawing.Size(34, 45)
        Me.ClearLogButton.TabIndex = 87
        Me.ClearLogButton.Text = Nothing
        Me.ClearLogButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShowLogItemButton
        '
        Me.ShowLogItemButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowLogItemButton.ConHover = True
        Me.ShowLogItemButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowLogItemButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.ShowLogItemButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowLogItemButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ShowLogItemButton.Image = My.Resources.Resources.Image19
        Me.ShowLogItemButton.Location = New System.Drawing.Point(434, 147)
        Me.ShowLogItemButton.Name = "LogMostrarItemBotonNaranja"
        Me.ShowLogItemButton.Size = New System.Drawing.Size(34, 45)
        Me.ShowLogItemButton.TabIndex = 86
        Me.ShowLogItemButton.Text = Nothing
        Me.ShowLogItemButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(2, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(466, 19)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Mensajes"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessagesListBox
        '
        Me.MessagesListBox.FormattingEnabled = True
        Me.MessagesListBox.ItemHeight = 18
        Me.MessagesListBox.Location = New System.Drawing.Point(4, 42)
        Me.MessagesListBox.Name = "ListBoxMensajes"
        Me.MessagesListBox.Size = New System.Drawing.Size(426, 184)
        Me.MessagesListBox.TabIndex = 84
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPanel.Controls.Add(Me.Label3)
        Me.DataPanel.Controls.Add(Me.DataTabs)
        Me.DataPanel.Location = New System.Drawing.Point(10, 283)
        Me.DataPanel.Name = "PanelDatosDeEnvio"
        Me.DataPanel.Size = New System.Drawing.Size(967, 368)
        Me.DataPanel.TabIndex = 81
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(952, 20)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Datos"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataTabs
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Me.DataTabs.ActiveTabAppearance = Appearance21
        Me.DataTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.DataTabs.Appearance = Appearance22
        Me.DataTabs.BackColor = System.Drawing.Color.Transparent
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.DataTabs.ClientAreaAppearance = Appearance23
        Me.DataTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.DataTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.DataTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.DataTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.DataTabs.Controls.Add(Me.HairdressingTabPage)
        Me.DataTabs.Controls.Add(Me.TailoringTabPage)
        Me.DataTabs.Location = New System.Drawing.Point(7, 30)
        Me.DataTabs.Name = "ut_datos"
        Me.DataTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.DataTabs.Size = New System.Drawing.Size(952, 333)
        Me.DataTabs.TabIndex = 85
        UltraTab1.Key = "hosteleria"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Hostelería"
        UltraTab2.Key = "gestion"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Datos Comercio"
        UltraTab3.Key = "panaderias"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Datos Panaderías"
        UltraTab4.Key = "peluquerias"
        UltraTab4.TabPage = Me.HairdressingTabPage
        UltraTab4.Text = "Peluquerías"
        UltraTab5.Key = "tyc"
        UltraTab5.TabPage = Me.TailoringTabPage
        UltraTab5.Text = "Talla y Color"
        Me.DataTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.DataTabs.TabStop = False
        Me.DataTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(948, 303)
        '
        'SharedGeneralList
        '
        Me.SharedGeneralList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SharedGeneralList.CheckOnClick = True
        Me.SharedGeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedGeneralList.FormattingEnabled = True
        Me.SharedGeneralList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Clientes", "Empleados", "Turnos", "Botonera"})
        Me.SharedGeneralList.Location = New System.Drawing.Point(6, 19)
        Me.SharedGeneralList.Name = "CheckedListBox1"
        Me.SharedGeneralList.Size = New System.Drawing.Size(144, 128)
        Me.SharedGeneralList.TabIndex = 62
        '
        'TellaNoBotonSinFoco1
        '
        Me.TellaNoBotonSinFoco1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSinFoco1.CausesValidation = False
        Me.TellaNoBotonSinFoco1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSinFoco1.Location = New System.Drawing.Point(228, 197)
        Me.TellaNoBotonSinFoco1.Name = "TellaNoBotonSinFoco1"
        Me.TellaNoBotonSinFoco1.Size = New System.Drawing.Size(35, 32)
        Me.TellaNoBotonSinFoco1.TabIndex = 61
        Me.TellaNoBotonSinFoco1.TabStop = False
        Me.TellaNoBotonSinFoco1.Tag = "2"
        Me.TellaNoBotonSinFoco1.Text = "N"
        Me.TellaNoBotonSinFoco1.UseVisualStyleBackColor = True
        '
        'SharedGeneralAllButtonTwo
        '
        Me.SharedGeneralAllButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.SharedGeneralAllButtonTwo.CausesValidation = False
        Me.SharedGeneralAllButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedGeneralAllButtonTwo.Location = New System.Drawing.Point(187, 197)
        Me.SharedGeneralAllButtonTwo.Name = "TellaNoBotonSinFoco2"
        Me.SharedGeneralAllButtonTwo.Size = New System.Drawing.Size(35, 32)
        Me.SharedGeneralAllButtonTwo.TabIndex = 60
        Me.SharedGeneralAllButtonTwo.TabStop = False
        Me.SharedGeneralAllButtonTwo.Tag = "2"
        Me.SharedGeneralAllButtonTwo.Text = "T"
        Me.SharedGeneralAllButtonTwo.UseVisualStyleBackColor = True
        '
        'SharedItemOptionTwo
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SharedItemOptionTwo.Appearance = Appearance24
        Me.SharedItemOptionTwo.BackColor = System.Drawing.Color.Transparent
        Me.SharedItemOptionTwo.BloquearEdicion = False
        Me.SharedItemOptionTwo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SharedItemOptionTwo.CheckedIndex = 1
        Me.SharedItemOptionTwo.ItemAppearance = Appearance25
        ValueListItem11.DataValue = CType(0, Short)
        ValueListItem11.DisplayText = "Artículos General"
        ValueListItem12.DataValue = CType(1, Short)
        ValueListItem12.DisplayText = "Artículos Modificados"
        Me.SharedItemOptionTwo.Items.Add(ValueListItem11)
        Me.SharedItemOptionTwo.Items.Add(ValueListItem12)
        Me.SharedItemOptionTwo.Location = New System.Drawing.Point(0, 0)
        Me.SharedItemOptionTwo.Name = "TellaNoEditorOption1"
        Me.SharedItemOptionTwo.Size = New System.Drawing.Size(157, 34)
        Me.SharedItemOptionTwo.TabIndex = 70
        Me.SharedItemOptionTwo.Text = "Artículos Modificados"
        Me.SharedItemOptionTwo.Visible = False
        '
        'SharedLinesListTwo
        '
        Me.SharedLinesListTwo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SharedLinesListTwo.CheckOnClick = True
        Me.SharedLinesListTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedLinesListTwo.FormattingEnabled = True
        Me.SharedLinesListTwo.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Líneas de Tarifas"})
        Me.SharedLinesListTwo.Location = New System.Drawing.Point(190, 59)
        Me.SharedLinesListTwo.Name = "CheckedListBox2"
        Me.SharedLinesListTwo.Size = New System.Drawing.Size(145, 96)
        Me.SharedLinesListTwo.TabIndex = 69
        Me.SharedLinesListTwo.Visible = False
        '
        'SharedItemsListTwo
        '
        Me.SharedItemsListTwo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SharedItemsListTwo.CheckOnClick = True
        Me.SharedItemsListTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedItemsListTwo.FormattingEnabled = True
        Me.SharedItemsListTwo.Items.AddRange(New Object() {"Artículos Generales", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Maxipantallas", "Familias y Subfamilias", "Proveedores"})
        Me.SharedItemsListTwo.Location = New System.Drawing.Point(5, 19)
        Me.SharedItemsListTwo.Name = "CheckedListBox3"
        Me.SharedItemsListTwo.Size = New System.Drawing.Size(167, 112)
        Me.SharedItemsListTwo.TabIndex = 64
        '
        'TellaNoBotonSinFoco3
        '
        Me.TellaNoBotonSinFoco3.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSinFoco3.CausesValidation = False
        Me.TellaNoBotonSinFoco3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSinFoco3.Location = New System.Drawing.Point(371, 197)
        Me.TellaNoBotonSinFoco3.Name = "TellaNoBotonSinFoco3"
        Me.TellaNoBotonSinFoco3.Size = New System.Drawing.Size(35, 32)
        Me.TellaNoBotonSinFoco3.TabIndex = 63
        Me.TellaNoBotonSinFoco3.TabStop = False
        Me.TellaNoBotonSinFoco3.Tag = "2"
        Me.TellaNoBotonSinFoco3.Text = "N"
        Me.TellaNoBotonSinFoco3.UseVisualStyleBackColor = True
        '
        'SharedItemsAllButtonTwo
        '
        Me.SharedItemsAllButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.SharedItemsAllButtonTwo.CausesValidation = False
        Me.SharedItemsAllButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedItemsAllButtonTwo.Location = New System.Drawing.Point(330, 197)
        Me.SharedItemsAllButtonTwo.Name = "TellaNoBotonSinFoco4"
        Me.SharedItemsAllButtonTwo.Size = New System.Drawing.Size(35, 32)
        Me.SharedItemsAllButtonTwo.TabIndex = 62
        Me.SharedItemsAllButtonTwo.TabStop = False
        Me.SharedItemsAllButtonTwo.Tag = "2"
        Me.SharedItemsAllButtonTwo.Text = "T"
        Me.SharedItemsAllButtonTwo.UseVisualStyleBackColor = True
        '
        'SharedManagementNoneButtonTwo
        '
        Me.SharedManagementNoneButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.SharedManagementNoneButtonTwo.CausesValidation = False
        Me.SharedManagementNoneButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedManagementNoneButtonTwo.Location = New System.Drawing.Point(208, 197)
        Me.SharedManagementNoneButtonTwo.Name = "TellaNoBotonSinFoco5"
        Me.SharedManagementNoneButtonTwo.Size = New System.Drawing.Size(35, 32)
        Me.SharedManagementNoneButtonTwo.TabIndex = 61
        Me.SharedManagementNoneButtonTwo.TabStop = False
        Me.SharedManagementNoneButtonTwo.Tag = "2"
        Me.SharedManagementNoneButtonTwo.Text = "N"
        Me.SharedManagementNoneButtonTwo.UseVisualStyleBackColor = True
        '
        'SharedManagementAllButtonTwo
        '
        Me.SharedManagementAllButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.SharedManagementAllButtonTwo.CausesValidation = False
        Me.SharedManagementAllButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedManagementAllButtonTwo.Location = New System.Drawing.Point(167, 197)
        Me.SharedManagementAllButtonTwo.Name = "TellaNoBotonSinFoco6"
        Me.SharedManagementAllButtonTwo.Size = New System.Drawing.Size(35, 32)
        Me.SharedManagementAllButtonTwo.TabIndex = 60
        Me.SharedManagementAllButtonTwo.TabStop = False
        Me.SharedManagementAllButtonTwo.Tag = "2"
        Me.SharedManagementAllButtonTwo.Text = "T"
        Me.SharedManagementAllButtonTwo.UseVisualStyleBackColor = True
        '
        'SharedManagementListTwo
        '
        Me.SharedManagementListTwo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SharedManagementListTwo.CheckOnClick = True
        Me.SharedManagementListTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SharedManagementListTwo.FormattingEnabled = True
        Me.SharedManagementListTwo.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas de Facturación"})
        Me.SharedManagementListTwo.Location = New System.Drawing.Point(6, 19)
        Me.SharedManagementListTwo.Name = "CheckedListBox4"
        Me.SharedManagementListTwo.Size = New System.Drawing.Size(170, 176)
        Me.SharedManagementListTwo.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ClearLogButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ShowLogItemButton)
        Me.Panel1.Controls.Add(Me.ProcessingLabel)
        Me.Panel1.Controls.Add(Me.MessagesListBox)
        Me.Panel1.Location = New System.Drawing.Point(504, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(473, 272)
        Me.Panel1.TabIndex = 64
        '
        'OfflineTerminalSendForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(178, 19)
        Me.MaximumSize = New System.Drawing.Size(1000, 750)
        Me.MinimumSize = New System.Drawing.Size(1000, 750)
        Me.Name = "FormEnvioLocCAT"
        Me.ShowInTaskbar = False
        Me.Text = "ENVIAR DATOS DE CENTRAL A TERMINAL OFF-LINE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.HospitalityGeneralGroup.ResumeLayout(False)
        Me.HospitalityItemsGroup.ResumeLayout(False)
        CType(Me.HospitalityItemOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.RetailItemOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetailManagementGroup.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.BakeryItemOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HairdressingTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.HairdressingItemOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HairdressingManagementGroup.ResumeLayout(False)
        Me.TailoringTabPage.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.TailoringItemOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TailoringManagementGroup.ResumeLayout(False)
        Me.TerminalSelectionPanel.ResumeLayout(False)
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        CType(Me.DataTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataTabs.ResumeLayout(False)
        CType(Me.SharedItemOptionTwo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoneTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalSelectionPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents HospitalityGeneralGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HospitalityGeneralList As System.Windows.Forms.CheckedListBox
    Friend WithEvents HospitalityGeneralNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HospitalityGeneralAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HospitalityItemsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HospitalityItemsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents HospitalityItemsNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HospitalityItemsAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RetailManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RetailManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RetailManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RetailManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents BakeryManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BakeryManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BakeryManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BakeryGeneralList As System.Windows.Forms.CheckedListBox
    Friend WithEvents BakeryGeneralNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BakeryGeneralAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BakeryItemsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents BakeryItemsNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BakeryItemsAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RetailGeneralList As System.Windows.Forms.CheckedListBox
    Friend WithEvents RetailGeneralNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RetailGeneralAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RetailItemsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents RetailItemsNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RetailItemsAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AutoProfilesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsDataSet As CapaDatos_Comunicaciones.DsComuOfflineCAT
    Friend WithEvents HospitalityItemOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents HospitalityLinesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents RetailItemOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents RetailLinesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents BakeryItemOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents BakeryLinesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents NightclubList As System.Windows.Forms.CheckedListBox
    Friend WithEvents HairdressingTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents HairdressingGeneralList As System.Windows.Forms.CheckedListBox
    Friend WithEvents HairdressingGeneralNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HairdressingGeneralAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents HairdressingItemOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents HairdressingLinesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents HairdressingItemsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents HairdressingItemsNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HairdressingItemsAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HairdressingManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HairdressingManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HairdressingManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HairdressingManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TailoringTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TailoringGeneralList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TailoringGeneralNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TailoringGeneralAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TailoringItemOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents TailoringLinesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TailoringItemsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TailoringItemsNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TailoringItemsAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TailoringManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TailoringManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TailoringManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TailoringManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents SharedGeneralList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TellaNoBotonSinFoco1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents SharedGeneralAllButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents SharedItemOptionTwo As CapaUtil.TellaNoEditorOption
    Friend WithEvents SharedLinesListTwo As System.Windows.Forms.CheckedListBox
    Friend WithEvents SharedItemsListTwo As System.Windows.Forms.CheckedListBox
    Friend WithEvents TellaNoBotonSinFoco3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents SharedItemsAllButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents SharedManagementNoneButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents SharedManagementAllButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents SharedManagementListTwo As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MessagesListBox As System.Windows.Forms.ListBox
    Friend WithEvents ShowLogItemButton As CapaRecursos.BotonNaranja
    Friend WithEvents ClearLogButton As CapaRecursos.BotonNaranja
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
