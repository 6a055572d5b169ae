<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShipmentDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Descripción: Formulario para establecer el envio de datos centrales a las tiendas

    Private components As System.ComponentModel.IContainer

    Friend WithEvents CommTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ShippingParamsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DestinationButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DestinationTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ShippingOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CheckButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MatrixDesignsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MatrixDesignsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents MatrixNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MatrixAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticlesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ArticlesNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticlesAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GeneralDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GeneralNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GeneralAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GeneralDataList As System.Windows.Forms.CheckedListBox
    Friend WithEvents DriverDesignsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DriverNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DriverAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DriverDesignsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents DataTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DriverManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DriverManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents DriverManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DriverManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MatrixManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MatrixManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents MatrixManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MatrixManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ArticleLinesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents StockList As System.Windows.Forms.CheckedListBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GeneralDataGroup = New System.Windows.Forms.GroupBox()
        Me.GeneralDataList = New System.Windows.Forms.CheckedListBox()
        Me.GeneralNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.GeneralAllButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticlesGroup = New System.Windows.Forms.GroupBox()
        Me.StockList = New System.Windows.Forms.CheckedListBox()
        Me.ArticleOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.ArticleLinesList = New System.Windows.Forms.CheckedListBox()
        Me.ArticleList = New System.Windows.Forms.CheckedListBox()
        Me.ArticlesNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticlesAllButton = New CapaUtil.TellaNoBotonClick()
        Me.DriverDesignsGroup = New System.Windows.Forms.GroupBox()
        Me.DriverDesignsList = New System.Windows.Forms.CheckedListBox()
        Me.DriverNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.DriverAllButton = New CapaUtil.TellaNoBotonClick()
        Me.MatrixDesignsGroup = New System.Windows.Forms.GroupBox()
        Me.MatrixDesignsList = New System.Windows.Forms.CheckedListBox()
        Me.MatrixNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.MatrixAllButton = New CapaUtil.TellaNoBotonClick()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DriverManagementGroup = New System.Windows.Forms.GroupBox()
        Me.DriverManagementList = New System.Windows.Forms.CheckedListBox()
        Me.DriverManagementNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.DriverManagementAllButton = New CapaUtil.TellaNoBotonClick()
        Me.MatrixManagementGroup = New System.Windows.Forms.GroupBox()
        Me.MatrixManagementList = New System.Windows.Forms.CheckedListBox()
        Me.MatrixManagementNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.MatrixManagementAllButton = New CapaUtil.TellaNoBotonClick()
        Me.ManagementGroup = New System.Windows.Forms.GroupBox()
        Me.ManagementNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.ManagementAllButton = New CapaUtil.TellaNoBotonClick()
        Me.ManagementList = New System.Windows.Forms.CheckedListBox()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DataTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ShippingParamsGroup = New System.Windows.Forms.GroupBox()
        Me.DestinationButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DestinationTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ShippingOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.CommTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CheckButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GeneralDataGroup.SuspendLayout()
        Me.ArticlesGroup.SuspendLayout()
        CType(Me.ArticleOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DriverDesignsGroup.SuspendLayout()
        Me.MatrixDesignsGroup.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.DriverManagementGroup.SuspendLayout()
        Me.MatrixManagementGroup.SuspendLayout()
        Me.ManagementGroup.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.DataTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataTabs.SuspendLayout()
        Me.ShippingParamsGroup.SuspendLayout()
        CType(Me.DestinationTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CheckButton)
        Me.PanelPie.Controls.Add(Me.SendButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 590)
        Me.PanelPie.Size = New System.Drawing.Size(915, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Controls.Add(Me.CommTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(915, 659)
        Me.PanelPpal.Controls.SetChildIndex(Me.CommTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GeneralDataGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.ArticlesGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.DriverDesignsGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.MatrixDesignsGroup)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(885, 362)
        '
        'GeneralDataGroup
        '
        Me.GeneralDataGroup.BackColor = System.Drawing.Color.White
        Me.GeneralDataGroup.Controls.Add(Me.GeneralDataList)
        Me.GeneralDataGroup.Controls.Add(Me.GeneralNoneButton)
        Me.GeneralDataGroup.Controls.Add(Me.GeneralAllButton)
        Me.GeneralDataGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralDataGroup.Location = New System.Drawing.Point(13, 12)
        Me.GeneralDataGroup.Name = "gp_generales"
        Me.GeneralDataGroup.Size = New System.Drawing.Size(206, 344)
        Me.GeneralDataGroup.TabIndex = 67
        Me.GeneralDataGroup.TabStop = False
        Me.GeneralDataGroup.Text = "Datos Generales"
        '
        'GeneralDataList
        '
        Me.GeneralDataList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GeneralDataList.CheckOnClick = True
        Me.GeneralDataList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralDataList.FormattingEnabled = True
        Me.GeneralDataList.Items.AddRange(New Object() {"Tablas de IVA", "Formas de Pago", "Poblaciones", "Salones", "Clientes", "Empleados", "Turnos", "Botonera", "Diseño Salones", "Calles", "Fichas Técnicas", "Idiomas de Documento", "Alérgenos", "Perfiles de Colores"})
        Me.GeneralDataList.Location = New System.Drawing.Point(6, 19)
        Me.GeneralDataList.Name = "chk_datosgen"
        Me.GeneralDataList.Size = New System.Drawing.Size(183, 224)
        Me.GeneralDataList.TabIndex = 62
        '
        'GeneralNoneButton
        '
        Me.GeneralNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.GeneralNoneButton.CausesValidation = False
        Me.GeneralNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralNoneButton.Location = New System.Drawing.Point(159, 304)
        Me.GeneralNoneButton.Name = "btn_ninguno_datosgen"
        Me.GeneralNoneButton.Size = New System.Drawing.Size(32, 32)
        Me.GeneralNoneButton.TabIndex = 61
        Me.GeneralNoneButton.TabStop = False
        Me.GeneralNoneButton.Tag = "2"
        Me.GeneralNoneButton.Text = "N"
        Me.GeneralNoneButton.UseVisualStyleBackColor = True
        '
        'GeneralAllButton
        '
        Me.GeneralAllButton.BackColor = System.Drawing.Color.Transparent
        Me.GeneralAllButton.CausesValidation = False
        Me.GeneralAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralAllButton.Location = New System.Drawing.Point(121, 304)
        Me.GeneralAllButton.Name = "btn_todo_datosgen"
        Me.GeneralAllButton.Size = New System.Drawing.Size(32, 32)
        Me.GeneralAllButton.TabIndex = 60
        Me.GeneralAllButton.TabStop = False
        Me.GeneralAllButton.Tag = "2"
        Me.GeneralAllButton.Text = "T"
        Me.GeneralAllButton.UseVisualStyleBackColor = True
        '
        'ArticlesGroup
        '
        Me.ArticlesGroup.BackColor = System.Drawing.Color.White
        Me.ArticlesGroup.Controls.Add(Me.StockList)
        Me.ArticlesGroup.Controls.Add(Me.ArticleOptionSet)
        Me.ArticlesGroup.Controls.Add(Me.ArticleLinesList)
        Me.ArticlesGroup.Controls.Add(Me.ArticleList)
        Me.ArticlesGroup.Controls.Add(Me.ArticlesNoneButton)
        Me.ArticlesGroup.Controls.Add(Me.ArticlesAllButton)
        Me.ArticlesGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGroup.Location = New System.Drawing.Point(225, 12)
        Me.ArticlesGroup.Name = "gp_articulos"
        Me.ArticlesGroup.Size = New System.Drawing.Size(351, 344)
        Me.ArticlesGroup.TabIndex = 67
        Me.ArticlesGroup.TabStop = False
        Me.ArticlesGroup.Text = "Datos de Artículos"
        '
        'StockList
        '
        Me.StockList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StockList.CheckOnClick = True
        Me.StockList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockList.FormattingEnabled = True
        Me.StockList.Items.AddRange(New Object() {"Familias y Subfamilias", "Proveedores"})
        Me.StockList.Location = New System.Drawing.Point(5, 297)
        Me.StockList.Name = "chk_stock"
        Me.StockList.Size = New System.Drawing.Size(162, 32)
        Me.StockList.TabIndex = 75
        '
        'ArticleOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArticleOptionSet.Appearance = Appearance1
        Me.ArticleOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.ArticleOptionSet.BloquearEdicion = False
        Me.ArticleOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ArticleOptionSet.CheckedIndex = 1
        Me.ArticleOptionSet.ItemAppearance = Appearance2
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Artículos General"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Artículos Modificados"
        Me.ArticleOptionSet.Items.Add(ValueListItem1)
        Me.ArticleOptionSet.Items.Add(ValueListItem2)
        Me.ArticleOptionSet.Location = New System.Drawing.Point(187, 19)
        Me.ArticleOptionSet.Name = "opt_art"
        Me.ArticleOptionSet.Size = New System.Drawing.Size(157, 34)
        Me.ArticleOptionSet.TabIndex = 74
        Me.ArticleOptionSet.Text = "Artículos Modificados"
        Me.ArticleOptionSet.Visible = False
        '
        'ArticleLinesList
        '
        Me.ArticleLinesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ArticleLinesList.CheckOnClick = True
        Me.ArticleLinesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLinesList.FormattingEnabled = True
        Me.ArticleLinesList.Items.AddRange(New Object() {"Códigos Alternativos", "Coeficientes ", "Escandallos", "Precios Pactados", "Líneas de Stock", "Líneas de Tarifas", "Alérgenos"})
        Me.ArticleLinesList.Location = New System.Drawing.Point(187, 59)
        Me.ArticleLinesList.Name = "chk_artHOS_lineas"
        Me.ArticleLinesList.Size = New System.Drawing.Size(145, 128)
        Me.ArticleLinesList.TabIndex = 73
        Me.ArticleLinesList.Visible = False
        '
        'ArticleList
        '
        Me.ArticleList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ArticleList.CheckOnClick = True
        Me.ArticleList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleList.FormattingEnabled = True
        Me.ArticleList.Items.AddRange(New Object() {"Artículos", "Departamentos", "Perfiles de Terminal", "   |---Sólo Art. Modificados", "Comentarios", "Perfiles de Comentarios", "Menús", "Fastfoods", "Maxipantallas", "Bonos", "Tratamientos", "Sugerencias", "Idiomas Artículos", "Packs", "Artículos Carta Electrónica", "Perfiles de Suplemento"})
        Me.ArticleList.Location = New System.Drawing.Point(5, 19)
        Me.ArticleList.Name = "chk_articulos"
        Me.ArticleList.Size = New System.Drawing.Size(176, 256)
        Me.ArticleList.TabIndex = 64
        '
        'ArticlesNoneButton
        '
        Me.ArticlesNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesNoneButton.CausesValidation = False
        Me.ArticlesNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesNoneButton.Location = New System.Drawing.Point(314, 304)
        Me.ArticlesNoneButton.Name = "btn_ninguno_articulos"
        Me.ArticlesNoneButton.Size = New System.Drawing.Size(31, 32)
        Me.ArticlesNoneButton.TabIndex = 63
        Me.ArticlesNoneButton.TabStop = False
        Me.ArticlesNoneButton.Tag = "2"
        Me.ArticlesNoneButton.Text = "N"
        Me.ArticlesNoneButton.UseVisualStyleBackColor = True
        '
        'ArticlesAllButton
        '
        Me.ArticlesAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesAllButton.CausesValidation = False
        Me.ArticlesAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesAllButton.Location = New System.Drawing.Point(272, 304)
        Me.ArticlesAllButton.Name = "btn_todos_articulos"
        Me.ArticlesAllButton.Size = New System.Drawing.Size(36, 32)
        Me.ArticlesAllButton.TabIndex = 62
        Me.ArticlesAllButton.TabStop = False
        Me.ArticlesAllButton.Tag = "2"
        Me.ArticlesAllButton.Text = "T"
        Me.ArticlesAllButton.UseVisualStyleBackColor = True
        '
        'DriverDesignsGroup
        '
        Me.DriverDesignsGroup.BackColor = System.Drawing.Color.White
        Me.DriverDesignsGroup.Controls.Add(Me.DriverDesignsList)
        Me.DriverDesignsGroup.Controls.Add(Me.DriverNoneButton)
        Me.DriverDesignsGroup.Controls.Add(Me.DriverAllButton)
        Me.DriverDesignsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverDesignsGroup.Location = New System.Drawing.Point(729, 12)
        Me.DriverDesignsGroup.Name = "gp_disDRV"
        Me.DriverDesignsGroup.Size = New System.Drawing.Size(150, 344)
        Me.DriverDesignsGroup.TabIndex = 68
        Me.DriverDesignsGroup.TabStop = False
        Me.DriverDesignsGroup.Text = "Diseños Driver"
        '
        'DriverDesignsList
        '
        Me.DriverDesignsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DriverDesignsList.CheckOnClick = True
        Me.DriverDesignsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverDesignsList.FormattingEnabled = True
        Me.DriverDesignsList.Items.AddRange(New Object() {"Ticket Barra", "Ticket Sdo", "Factura", "Fra. Rectificativa", "Albarán", "Cocina"})
        Me.DriverDesignsList.Location = New System.Drawing.Point(9, 19)
        Me.DriverDesignsList.Name = "chk_drv"
        Me.DriverDesignsList.Size = New System.Drawing.Size(121, 128)
        Me.DriverDesignsList.TabIndex = 65
        '
        'DriverNoneButton
        '
        Me.DriverNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.DriverNoneButton.CausesValidation = False
        Me.DriverNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverNoneButton.Location = New System.Drawing.Point(112, 304)
        Me.DriverNoneButton.Name = "btn_drv_ninguno"
        Me.DriverNoneButton.Size = New System.Drawing.Size(32, 32)
        Me.DriverNoneButton.TabIndex = 63
        Me.DriverNoneButton.TabStop = False
        Me.DriverNoneButton.Tag = "2"
        Me.DriverNoneButton.Text = "N"
        Me.DriverNoneButton.UseVisualStyleBackColor = True
        '
        'DriverAllButton
        '
        Me.DriverAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DriverAllButton.CausesValidation = False
        Me.DriverAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverAllButton.Location = New System.Drawing.Point(76, 304)
        Me.DriverAllButton.Name = "btn_drv_todo"
        Me.DriverAllButton.Size = New System.Drawing.Size(30, 32)
        Me.DriverAllButton.TabIndex = 62
        Me.DriverAllButton.TabStop = False
        Me.DriverAllButton.Tag = "2"
        Me.DriverAllButton.Text = "T"
        Me.DriverAllButton.UseVisualStyleBackColor = True
        '
        'MatrixDesignsGroup
        '
        Me.MatrixDesignsGroup.BackColor = System.Drawing.Color.White
        Me.MatrixDesignsGroup.Controls.Add(Me.MatrixDesignsList)
        Me.MatrixDesignsGroup.Controls.Add(Me.MatrixNoneButton)
        Me.MatrixDesignsGroup.Controls.Add(Me.MatrixAllButton)
        Me.MatrixDesignsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixDesignsGroup.Location = New System.Drawing.Point(582, 12)
        Me.MatrixDesignsGroup.Name = "gp_disMAT"
        Me.MatrixDesignsGroup.Size = New System.Drawing.Size(141, 344)
        Me.MatrixDesignsGroup.TabIndex = 67
        Me.MatrixDesignsGroup.TabStop = False
        Me.MatrixDesignsGroup.Text = "Diseños Matriciales"
        '
        'MatrixDesignsList
        '
        Me.MatrixDesignsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MatrixDesignsList.CheckOnClick = True
        Me.MatrixDesignsList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixDesignsList.FormattingEnabled = True
        Me.MatrixDesignsList.Items.AddRange(New Object() {"Ticket Barra", "Ticket Sdo", "Factura", "Fra. Rectificativa", "Albarán", "Cocina"})
        Me.MatrixDesignsList.Location = New System.Drawing.Point(6, 19)
        Me.MatrixDesignsList.Name = "chk_mat"
        Me.MatrixDesignsList.Size = New System.Drawing.Size(125, 128)
        Me.MatrixDesignsList.TabIndex = 64
        '
        'MatrixNoneButton
        '
        Me.MatrixNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.MatrixNoneButton.CausesValidation = False
        Me.MatrixNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixNoneButton.Location = New System.Drawing.Point(101, 304)
        Me.MatrixNoneButton.Name = "btn_ninguno_personal"
        Me.MatrixNoneButton.Size = New System.Drawing.Size(34, 32)
        Me.MatrixNoneButton.TabIndex = 63
        Me.MatrixNoneButton.TabStop = False
        Me.MatrixNoneButton.Tag = "2"
        Me.MatrixNoneButton.Text = "N"
        Me.MatrixNoneButton.UseVisualStyleBackColor = True
        '
        'MatrixAllButton
        '
        Me.MatrixAllButton.BackColor = System.Drawing.Color.Transparent
        Me.MatrixAllButton.CausesValidation = False
        Me.MatrixAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixAllButton.Location = New System.Drawing.Point(62, 304)
        Me.MatrixAllButton.Name = "btn_todos_personal"
        Me.MatrixAllButton.Size = New System.Drawing.Size(33, 32)
        Me.MatrixAllButton.TabIndex = 62
        Me.MatrixAllButton.TabStop = False
        Me.MatrixAllButton.Tag = "2"
        Me.MatrixAllButton.Text = "T"
        Me.MatrixAllButton.UseVisualStyleBackColor = True
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.DriverManagementGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.MatrixManagementGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.ManagementGroup)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(885, 362)
        '
        'DriverManagementGroup
        '
        Me.DriverManagementGroup.BackColor = System.Drawing.Color.White
        Me.DriverManagementGroup.Controls.Add(Me.DriverManagementList)
        Me.DriverManagementGroup.Controls.Add(Me.DriverManagementNoneButton)
        Me.DriverManagementGroup.Controls.Add(Me.DriverManagementAllButton)
        Me.DriverManagementGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverManagementGroup.Location = New System.Drawing.Point(401, 13)
        Me.DriverManagementGroup.Name = "gp_DRVges"
        Me.DriverManagementGroup.Size = New System.Drawing.Size(199, 335)
        Me.DriverManagementGroup.TabIndex = 71
        Me.DriverManagementGroup.TabStop = False
        Me.DriverManagementGroup.Text = "Diseños Driver"
        '
        'DriverManagementList
        '
        Me.DriverManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DriverManagementList.CheckOnClick = True
        Me.DriverManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverManagementList.FormattingEnabled = True
        Me.DriverManagementList.Items.AddRange(New Object() {"Pedidos de Venta", "Albaranes de Venta", "Facturas de Venta", "Presupuestos", "Recibos", "Vales"})
        Me.DriverManagementList.Location = New System.Drawing.Point(6, 19)
        Me.DriverManagementList.Name = "chk_disdrvgest"
        Me.DriverManagementList.Size = New System.Drawing.Size(181, 128)
        Me.DriverManagementList.TabIndex = 65
        '
        'DriverManagementNoneButton
        '
        Me.DriverManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.DriverManagementNoneButton.CausesValidation = False
        Me.DriverManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverManagementNoneButton.Location = New System.Drawing.Point(158, 297)
        Me.DriverManagementNoneButton.Name = "btn_ningundisdrvgest"
        Me.DriverManagementNoneButton.Size = New System.Drawing.Size(29, 32)
        Me.DriverManagementNoneButton.TabIndex = 63
        Me.DriverManagementNoneButton.TabStop = False
        Me.DriverManagementNoneButton.Tag = "2"
        Me.DriverManagementNoneButton.Text = "N"
        Me.DriverManagementNoneButton.UseVisualStyleBackColor = True
        '
        'DriverManagementAllButton
        '
        Me.DriverManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DriverManagementAllButton.CausesValidation = False
        Me.DriverManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverManagementAllButton.Location = New System.Drawing.Point(120, 297)
        Me.DriverManagementAllButton.Name = "btn_tododisdrvgest"
        Me.DriverManagementAllButton.Size = New System.Drawing.Size(32, 32)
        Me.DriverManagementAllButton.TabIndex = 62
        Me.DriverManagementAllButton.TabStop = False
        Me.DriverManagementAllButton.Tag = "2"
        Me.DriverManagementAllButton.Text = "T"
        Me.DriverManagementAllButton.UseVisualStyleBackColor = True
        '
        'MatrixManagementGroup
        '
        Me.MatrixManagementGroup.BackColor = System.Drawing.Color.White
        Me.MatrixManagementGroup.Controls.Add(Me.MatrixManagementList)
        Me.MatrixManagementGroup.Controls.Add(Me.MatrixManagementNoneButton)
        Me.MatrixManagementGroup.Controls.Add(Me.MatrixManagementAllButton)
        Me.MatrixManagementGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixManagementGroup.Location = New System.Drawing.Point(234, 13)
        Me.MatrixManagementGroup.Name = "gp_MATges"
        Me.MatrixManagementGroup.Size = New System.Drawing.Size(161, 335)
        Me.MatrixManagementGroup.TabIndex = 70
        Me.MatrixManagementGroup.TabStop = False
        Me.MatrixManagementGroup.Text = "Diseños Matriciales"
        '
        'MatrixManagementList
        '
        Me.MatrixManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MatrixManagementList.CheckOnClick = True
        Me.MatrixManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixManagementList.FormattingEnabled = True
        Me.MatrixManagementList.Items.AddRange(New Object() {"Vales"})
        Me.MatrixManagementList.Location = New System.Drawing.Point(6, 19)
        Me.MatrixManagementList.Name = "chk_dismatgest"
        Me.MatrixManagementList.Size = New System.Drawing.Size(149, 128)
        Me.MatrixManagementList.TabIndex = 64
        '
        'MatrixManagementNoneButton
        '
        Me.MatrixManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.MatrixManagementNoneButton.CausesValidation = False
        Me.MatrixManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixManagementNoneButton.Location = New System.Drawing.Point(125, 297)
        Me.MatrixManagementNoneButton.Name = "btn_ningundismatgest"
        Me.MatrixManagementNoneButton.Size = New System.Drawing.Size(30, 32)
        Me.MatrixManagementNoneButton.TabIndex = 63
        Me.MatrixManagementNoneButton.TabStop = False
        Me.MatrixManagementNoneButton.Tag = "2"
        Me.MatrixManagementNoneButton.Text = "N"
        Me.MatrixManagementNoneButton.UseVisualStyleBackColor = True
        '
        'MatrixManagementAllButton
        '
        Me.MatrixManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.MatrixManagementAllButton.CausesValidation = False
        Me.MatrixManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixManagementAllButton.Location = New System.Drawing.Point(89, 297)
        Me.MatrixManagementAllButton.Name = "btn_tododismatgest"
        Me.MatrixManagementAllButton.Size = New System.Drawing.Size(30, 32)
        Me.MatrixManagementAllButton.TabIndex = 62
        Me.MatrixManagementAllButton.TabStop = False
        Me.MatrixManagementAllButton.Tag = "2"
        Me.MatrixManagementAllButton.Text = "T"
        Me.MatrixManagementAllButton.UseVisualStyleBackColor = True
        '
        'ManagementGroup
        '
        Me.ManagementGroup.BackColor = System.Drawing.Color.White
        Me.ManagementGroup.Controls.Add(Me.ManagementNoneButton)
        Me.ManagementGroup.Controls.Add(Me.ManagementAllButton)
        Me.ManagementGroup.Controls.Add(Me.ManagementList)
        Me.ManagementGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementGroup.Location = New System.Drawing.Point(13, 13)
        Me.ManagementGroup.Name = "gp_gestion"
        Me.ManagementGroup.Size = New System.Drawing.Size(214, 335)
        Me.ManagementGroup.TabIndex = 69
        Me.ManagementGroup.TabStop = False
        Me.ManagementGroup.Text = "Datos Gestión"
        '
        'ManagementNoneButton
        '
        Me.ManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.ManagementNoneButton.CausesValidation = False
        Me.ManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementNoneButton.Location = New System.Drawing.Point(172, 297)
        Me.ManagementNoneButton.Name = "btn_ningungest"
        Me.ManagementNoneButton.Size = New System.Drawing.Size(30, 32)
        Me.ManagementNoneButton.TabIndex = 61
        Me.ManagementNoneButton.TabStop = False
        Me.ManagementNoneButton.Tag = "2"
        Me.ManagementNoneButton.Text = "N"
        Me.ManagementNoneButton.UseVisualStyleBackColor = True
        '
        'ManagementAllButton
        '
        Me.ManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ManagementAllButton.CausesValidation = False
        Me.ManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementAllButton.Location = New System.Drawing.Point(135, 297)
        Me.ManagementAllButton.Name = "btn_todogest"
        Me.ManagementAllButton.Size = New System.Drawing.Size(31, 32)
        Me.ManagementAllButton.TabIndex = 60
        Me.ManagementAllButton.TabStop = False
        Me.ManagementAllButton.Tag = "2"
        Me.ManagementAllButton.Text = "T"
        Me.ManagementAllButton.UseVisualStyleBackColor = True
        '
        'ManagementList
        '
        Me.ManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ManagementList.CheckOnClick = True
        Me.ManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementList.FormattingEnabled = True
        Me.ManagementList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas", "Zonas de Facturación"})
        Me.ManagementList.Location = New System.Drawing.Point(6, 19)
        Me.ManagementList.Name = "chk_gestion"
        Me.ManagementList.Size = New System.Drawing.Size(196, 192)
        Me.ManagementList.TabIndex = 11
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.DataTabs)
        Me.UltraTabPageControl1.Controls.Add(Me.ShippingParamsGroup)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(901, 504)
        '
        'DataTabs
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.DataTabs.ActiveTabAppearance = Appearance3
        Me.DataTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DataTabs.Appearance = Appearance4
        Me.DataTabs.BackColor = System.Drawing.Color.Transparent
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DataTabs.ClientAreaAppearance = Appearance5
        Me.DataTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.DataTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.DataTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.DataTabs.Location = New System.Drawing.Point(9, 107)
        Me.DataTabs.Name = "ut_datos"
        Me.DataTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.DataTabs.Size = New System.Drawing.Size(889, 392)
        Me.DataTabs.TabIndex = 66
        UltraTab1.Key = "datosgen"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "gestion"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Datos Gestión"
        Me.DataTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.DataTabs.TabStop = False
        Me.DataTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(885, 362)
        '
        'ShippingParamsGroup
        '
        Me.ShippingParamsGroup.BackColor = System.Drawing.Color.White
        Me.ShippingParamsGroup.Controls.Add(Me.DestinationButton)
        Me.ShippingParamsGroup.Controls.Add(Me.Label3)
        Me.ShippingParamsGroup.Controls.Add(Me.DestinationTextBox)
        Me.ShippingParamsGroup.Controls.Add(Me.ShippingOptions)
        Me.ShippingParamsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippingParamsGroup.Location = New System.Drawing.Point(9, 17)
        Me.ShippingParamsGroup.Name = "gp_parametros"
        Me.ShippingParamsGroup.Size = New System.Drawing.Size(886, 84)
        Me.ShippingParamsGroup.TabIndex = 1
        Me.ShippingParamsGroup.TabStop = False
        Me.ShippingParamsGroup.Text = "Parámetros Envío"
        '
        'DestinationButton
        '
        Me.DestinationButton.BackColor = System.Drawing.Color.Transparent
        Me.DestinationButton.CausesValidation = False
        Me.DestinationButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationButton.Location = New System.Drawing.Point(739, 27)
        Me.DestinationButton.Name = "zbtn_destino"
        Me.DestinationButton.Size = New System.Drawing.Size(46, 23)
        Me.DestinationButton.TabIndex = 65
        Me.DestinationButton.TabStop = False
        Me.DestinationButton.Tag = "1"
        Me.DestinationButton.Text = ". . ."
        Me.DestinationButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(136, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 23)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Ruta Destino"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DestinationTextBox
        '
        Me.DestinationTextBox.Location = New System.Drawing.Point(235, 27)
        Me.DestinationTextBox.Name = "utxt_destino"
        Me.DestinationTextBox.Size = New System.Drawing.Size(498, 22)
        Me.DestinationTextBox.TabIndex = 1
        '
        'ShippingOptions
        '
        Me.ShippingOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.ShippingOptions.ItemAppearance = Appearance6
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "Unidad"
        ValueListItem3.Tag = "Unidad"
        ValueListItem4.DataValue = CType(2, Short)
        ValueListItem4.DisplayText = "Carpeta"
        ValueListItem4.Tag = "Carpeta"
        Me.ShippingOptions.Items.Add(ValueListItem3)
        Me.ShippingOptions.Items.Add(ValueListItem4)
        Me.ShippingOptions.ItemSpacingHorizontal = 15
        Me.ShippingOptions.ItemSpacingVertical = 10
        Me.ShippingOptions.Location = New System.Drawing.Point(14, 20)
        Me.ShippingOptions.Name = "uo_envios"
        Me.ShippingOptions.Size = New System.Drawing.Size(88, 52)
        Me.ShippingOptions.TabIndex = 0
        '
        'CommTabControl
        '
        Me.CommTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.CommTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.CommTabControl.Location = New System.Drawing.Point(5, 6)
        Me.CommTabControl.Name = "ut_com"
        Me.CommTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.CommTabControl.Size = New System.Drawing.Size(905, 534)
        Me.CommTabControl.TabIndex = 0
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Parámetros Envío"
        Me.CommTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(901, 504)
        '
        'ProcessingLabel
        '
        Appearance7.BackColor = System.Drawing.Color.Black
        Appearance7.BackColor2 = System.Drawing.Color.Black
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.BorderColor = System.Drawing.Color.Transparent
        Appearance7.BorderColor3DBase = System.Drawing.Color.Red
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 12.0!
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance7
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.Location = New System.Drawing.Point(5, 546)
        Me.ProcessingLabel.Name = "lbl_envio"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(902, 41)
        Me.ProcessingLabel.TabIndex = 65
        Me.ProcessingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance8
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(22, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance8
        Me.ExitButton.Size = New System.Drawing.Size(131, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance9
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(254, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance9
        Me.HelpButton.Size = New System.Drawing.Size(131, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendButton
        '
        Me.SendButton.Appearance = Appearance10
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(760, 13)
        Me.SendButton.Name = "btn_enviar"
        Me.SendButton.PressedAppearance = Appearance10
        Me.SendButton.Size = New System.Drawing.Size(131, 40)
        Me.SendButton.TabIndex = 6
        Me.SendButton.Text = "Enviar"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CheckButton
        '
        Me.CheckButton.Appearance = Appearance11
        Me.CheckButton.BackColor = System.Drawing.Color.Transparent
        Me.CheckButton.ConHover = True
        Me.CheckButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CheckButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CheckButton.Image = Nothing
        Me.CheckButton.Location = New System.Drawing.Point(503, 13)
        Me.CheckButton.Name = "btn_comprobar"
        Me.CheckButton.PressedAppearance = Appearance11
        Me.CheckButton.Size = New System.Drawing.Size(131, 40)
        Me.CheckButton.TabIndex = 5
        Me.CheckButton.Text = "Comprobar"
        Me.CheckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ShipmentDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 659)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormEnvioDIST"
        Me.ShowInTaskbar = False
        Me.Text = "ENVIAR DATOS DE DISTRIBUIDOR"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GeneralDataGroup.ResumeLayout(False)
        Me.ArticlesGroup.ResumeLayout(False)
        CType(Me.ArticleOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DriverDesignsGroup.ResumeLayout(False)
        Me.MatrixDesignsGroup.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.DriverManagementGroup.ResumeLayout(False)
        Me.MatrixManagementGroup.ResumeLayout(False)
        Me.ManagementGroup.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.DataTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataTabs.ResumeLayout(False)
        Me.ShippingParamsGroup.ResumeLayout(False)
        Me.ShippingParamsGroup.PerformLayout()
        CType(Me.DestinationTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CommTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
