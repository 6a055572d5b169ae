Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CoverManagerConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label18 As System.Windows.Forms.Label
        Dim sab_lblRestaurantID As System.Windows.Forms.Label
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ColoresPorDefecto_sab_UltraTabControl1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sab_Tab1Edicion As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ArticuloMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.SalonMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.SalonSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SalonLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.lblSalon = New System.Windows.Forms.Label()
        Me.SalonEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CoverManagerData = New CapaDatos.DsCoverManager()
        Me.FormaPagoMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.ArticuloSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticuloLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FormaPagoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FormaPagoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LblFormaPago = New System.Windows.Forms.Label()
        Me.FormaPago = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticuloApertura = New CapaUtil.TellaNoEditorTexto()
        Me.RestaurantID = New CapaUtil.TellaNoEditorTextoShared()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton()
        Me.IntentarAsociarAClienteRENVEREL = New CapaUtil.TellaNoEditorCheck()
        Label18 = New System.Windows.Forms.Label()
        sab_lblRestaurantID = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.SalonEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverManagerData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticuloApertura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RestaurantID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigTabs.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.ConfigTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(736, 359)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConfigTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(23, 85)
        Label18.Name = "lblArticuloApertura"
        Label18.Size = New System.Drawing.Size(104, 15)
        Label18.TabIndex = 136
        Label18.Text = "Artículo Apertura"
        '
        'sab_lblRestaurantID
        '
        sab_lblRestaurantID.AutoSize = True
        sab_lblRestaurantID.BackColor = System.Drawing.Color.Transparent
        sab_lblRestaurantID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sab_lblRestaurantID.Location = New System.Drawing.Point(23, 49)
        sab_lblRestaurantID.Name = "lblRestaurantID"
        sab_lblRestaurantID.Size = New System.Drawing.Size(84, 15)
        sab_lblRestaurantID.TabIndex = 134
        sab_lblRestaurantID.Text = "Restaurant ID"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.IntentarAsociarAClienteRENVEREL)
        Me.UltraTabPageControl3.Controls.Add(Me.ArticuloMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.SalonMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.SalonSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.SalonLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.lblSalon)
        Me.UltraTabPageControl3.Controls.Add(Me.SalonEditor)
        Me.UltraTabPageControl3.Controls.Add(Me.FormaPagoMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.ArticuloSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.ArticuloLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.FormaPagoSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.FormaPagoLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.LblFormaPago)
        Me.UltraTabPageControl3.Controls.Add(Me.FormaPago)
        Me.UltraTabPageControl3.Controls.Add(Label18)
        Me.UltraTabPageControl3.Controls.Add(Me.ArticuloApertura)
        Me.UltraTabPageControl3.Controls.Add(sab_lblRestaurantID)
        Me.UltraTabPageControl3.Controls.Add(Me.RestaurantID)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(693, 243)
        '
        'ArticuloMaintenanceButton
        '
        Me.ArticuloMaintenanceButton.CausesValidation = False
        Me.ArticuloMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.ArticuloMaintenanceButton.Cfg02_FormMto = Nothing
        Me.ArticuloMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloMaintenanceButton.ForeColor = System.Drawing.Color.Black
        Me.ArticuloMaintenanceButton.Location = New System.Drawing.Point(323, 82)
        Me.ArticuloMaintenanceButton.Name = "ArticuloMto"
        Me.ArticuloMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.ArticuloMaintenanceButton.TabIndex = 447
        Me.ArticuloMaintenanceButton.TabStop = False
        Me.ArticuloMaintenanceButton.Text = ">>"
        Me.ArticuloMaintenanceButton.UseVisualStyleBackColor = True
        '
        'SalonMaintenanceButton
        '
        Me.SalonMaintenanceButton.CausesValidation = False
        Me.SalonMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.SalonMaintenanceButton.Cfg02_FormMto = Nothing
        Me.SalonMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonMaintenanceButton.ForeColor = System.Drawing.Color.Black
        Me.SalonMaintenanceButton.Location = New System.Drawing.Point(323, 152)
        Me.SalonMaintenanceButton.Name = "SalonMto"
        Me.SalonMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.SalonMaintenanceButton.TabIndex = 446
        Me.SalonMaintenanceButton.TabStop = False
        Me.SalonMaintenanceButton.Text = ">>"
        Me.SalonMaintenanceButton.UseVisualStyleBackColor = True
        '
        'SalonSearchButton
        '
        Me.SalonSearchButton.CausesValidation = False
        Me.SalonSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SalonSearchButton.Cfg02_TablaSQL = Nothing
        Me.SalonSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SalonSearchButton.Cfg04_WhereSQL = ""
        Me.SalonSearchButton.Cfg05_OrderBySQL = ""
        Me.SalonSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SalonSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonSearchButton.Location = New System.Drawing.Point(284, 152)
        Me.SalonSearchButton.Name = "SalonBuscar"
        Me.SalonSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.SalonSearchButton.TabIndex = 445
        Me.SalonSearchButton.TabStop = False
        Me.SalonSearchButton.Text = "..."
        Me.SalonSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalonSearchButton.UseVisualStyleBackColor = True
        '
        'SalonLabel
        '
        Me.SalonLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SalonLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalonLabel.Cfg01_ControlEnlace = Nothing
        Me.SalonLabel.cfg02_TablaLectura = Nothing
        Me.SalonLabel.cfg03_ColumnaLectura = Nothing
        Me.SalonLabel.cfg04_ColumnaMostrar = Nothing
        Me.SalonLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonLabel.Location = New System.Drawing.Point(365, 152)
        Me.SalonLabel.Name = "ZlbSalon"
        Me.SalonLabel.Size = New System.Drawing.Size(284, 20)
        Me.SalonLabel.TabIndex = 444
        Me.SalonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalonLabel.UseMnemonic = False
        '
        'lblSalon
        '
        Me.lblSalon.AutoSize = True
        Me.lblSalon.BackColor = System.Drawing.Color.Transparent
        Me.lblSalon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalon.Location = New System.Drawing.Point(23, 155)
        Me.lblSalon.Name = "lblSalon"
        Me.lblSalon.Size = New System.Drawing.Size(107, 15)
        Me.lblSalon.TabIndex = 443
        Me.lblSalon.Text = "Salón por defecto"
        '
        'SalonEditor
        '
        Me.SalonEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SalonPorDefecto", True))
        Me.SalonEditor.Location = New System.Drawing.Point(221, 151)
        Me.SalonEditor.Name = "Salon"
        Me.SalonEditor.Size = New System.Drawing.Size(55, 22)
        Me.SalonEditor.TabIndex = 442
        Me.SalonEditor.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_CoverManager"
        Me.ConfigBindingSource.DataSource = Me.CoverManagerData
        '
        'CoverManagerData
        '
        Me.CoverManagerData.DataSetName = "DsCoverManager"
        Me.CoverManagerData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormaPagoMaintenanceButton
        '
        Me.FormaPagoMaintenanceButton.CausesValidation = False
        Me.FormaPagoMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoMaintenanceButton.Cfg02_FormMto = Nothing
        Me.FormaPagoMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoMaintenanceButton.ForeColor = System.Drawing.Color.Black
        Me.FormaPagoMaintenanceButton.Location = New System.Drawing.Point(323, 117)
        Me.FormaPagoMaintenanceButton.Name = "FormaPagoMto"
        Me.FormaPagoMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.FormaPagoMaintenanceButton.TabIndex = 441
        Me.FormaPagoMaintenanceButton.TabStop = False
        Me.FormaPagoMaintenanceButton.Text = ">>"
        Me.FormaPagoMaintenanceButton.UseVisualStyleBackColor = True
        '
        'ArticuloSearchButton
        '
        Me.ArticuloSearchButton.CausesValidation = False
        Me.ArticuloSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArticuloSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArticuloSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArticuloSearchButton.Cfg04_WhereSQL = ""
        Me.ArticuloSearchButton.Cfg05_OrderBySQL = ""
        Me.ArticuloSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticuloSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloSearchButton.Location = New System.Drawing.Point(284, 82)
        Me.ArticuloSearchButton.Name = "ArticuloBuscar"
        Me.ArticuloSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.ArticuloSearchButton.TabIndex = 440
        Me.ArticuloSearchButton.TabStop = False
        Me.ArticuloSearchButton.Text = "..."
        Me.ArticuloSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticuloSearchButton.UseVisualStyleBackColor = True
        '
        'ArticuloLabel
        '
        Me.ArticuloLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticuloLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticuloLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticuloLabel.cfg02_TablaLectura = Nothing
        Me.ArticuloLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticuloLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticuloLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloLabel.Location = New System.Drawing.Point(365, 82)
        Me.ArticuloLabel.Name = "ZlblArticulo"
        Me.ArticuloLabel.Size = New System.Drawing.Size(284, 20)
        Me.ArticuloLabel.TabIndex = 439
        Me.ArticuloLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticuloLabel.UseMnemonic = False
        '
        'FormaPagoSearchButton
        '
        Me.FormaPagoSearchButton.CausesValidation = False
        Me.FormaPagoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoSearchButton.Cfg02_TablaSQL = Nothing
        Me.FormaPagoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FormaPagoSearchButton.Cfg04_WhereSQL = ""
        Me.FormaPagoSearchButton.Cfg05_OrderBySQL = ""
        Me.FormaPagoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FormaPagoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoSearchButton.Location = New System.Drawing.Point(284, 117)
        Me.FormaPagoSearchButton.Name = "FormaPagoBuscar"
        Me.FormaPagoSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.FormaPagoSearchButton.TabIndex = 438
        Me.FormaPagoSearchButton.TabStop = False
        Me.FormaPagoSearchButton.Text = "..."
        Me.FormaPagoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FormaPagoSearchButton.UseVisualStyleBackColor = True
        '
        'FormaPagoLabel
        '
        Me.FormaPagoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormaPagoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormaPagoLabel.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoLabel.cfg02_TablaLectura = Nothing
        Me.FormaPagoLabel.cfg03_ColumnaLectura = Nothing
        Me.FormaPagoLabel.cfg04_ColumnaMostrar = Nothing
        Me.FormaPagoLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoLabel.Location = New System.Drawing.Point(365, 117)
        Me.FormaPagoLabel.Name = "ZlbFormaPago"
        Me.FormaPagoLabel.Size = New System.Drawing.Size(284, 20)
        Me.FormaPagoLabel.TabIndex = 437
        Me.FormaPagoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FormaPagoLabel.UseMnemonic = False
        '
        'LblFormaPago
        '
        Me.LblFormaPago.AutoSize = True
        Me.LblFormaPago.BackColor = System.Drawing.Color.Transparent
        Me.LblFormaPago.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFormaPago.Location = New System.Drawing.Point(23, 120)
        Me.LblFormaPago.Name = "LblFormaPago"
        Me.LblFormaPago.Size = New System.Drawing.Size(153, 15)
        Me.LblFormaPago.TabIndex = 436
        Me.LblFormaPago.Text = "Forma de Pago de Cobros"
        '
        'FormaPago
        '
        Me.FormaPago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_FP_Cobros", True))
        Me.FormaPago.Location = New System.Drawing.Point(221, 116)
        Me.FormaPago.Name = "FormaPago"
        Me.FormaPago.Size = New System.Drawing.Size(55, 22)
        Me.FormaPago.TabIndex = 435
        Me.FormaPago.Value = Nothing
        '
        'ArticuloApertura
        '
        Me.ArticuloApertura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Articulo_Apertura", True))
        Me.ArticuloApertura.Location = New System.Drawing.Point(157, 81)
        Me.ArticuloApertura.Name = "ArticuloApertura"
        Me.ArticuloApertura.Size = New System.Drawing.Size(119, 22)
        Me.ArticuloApertura.TabIndex = 137
        '
        'RestaurantID
        '
        Me.RestaurantID.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "RestaurantID", True))
        Me.RestaurantID.Location = New System.Drawing.Point(157, 45)
        Me.RestaurantID.Name = "RestaurantID"
        Me.RestaurantID.Size = New System.Drawing.Size(492, 22)
        Me.RestaurantID.TabIndex = 135
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(28, -4)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(46, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 75
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'ConfigTabs
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.ConfigTabs.ActiveTabAppearance = Appearance4
        Me.ConfigTabs.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        ColoresPorDefecto_sab_UltraTabControl1.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        ColoresPorDefecto_sab_UltraTabControl1.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        ColoresPorDefecto_sab_UltraTabControl1.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        ColoresPorDefecto_sab_UltraTabControl1.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        ColoresPorDefecto_sab_UltraTabControl1.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.ConfigTabs.Appearance = ColoresPorDefecto_sab_UltraTabControl1
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.ConfigTabs.ClientAreaAppearance = Appearance2
        Me.ConfigTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.ConfigTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.ConfigTabs.Location = New System.Drawing.Point(19, 48)
        Me.ConfigTabs.Name = "UltraTabControl2"
        Me.ConfigTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.ConfigTabs.Size = New System.Drawing.Size(697, 269)
        Me.ConfigTabs.TabIndex = 35
        Appearance1.BackColor = System.Drawing.Color.White
        sab_Tab1Edicion.ActiveAppearance = Appearance1
        sab_Tab1Edicion.TabPage = Me.UltraTabPageControl3
        sab_Tab1Edicion.Text = "Parámetros de Configuración"
        Me.ConfigTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {sab_Tab1Edicion})
        Me.ConfigTabs.TabStop = False
        Me.ConfigTabs.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(693, 243)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteLineButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 334)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(736, 25)
        Me.BottomToolStrip.TabIndex = 36
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "TsbBorrarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(122, 22)
        Me.DeleteLineButton.Text = "Borrar Configuración"
        '
        'IntentarAsociarAClienteRENVEREL
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.IntentarAsociarAClienteRENVEREL.Appearance = Appearance3
        Me.IntentarAsociarAClienteRENVEREL.BackColor = System.Drawing.Color.Transparent
        Me.IntentarAsociarAClienteRENVEREL.BitAsociado = 0
        Me.IntentarAsociarAClienteRENVEREL.BloquearEdicion = False
        Me.IntentarAsociarAClienteRENVEREL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IntentarAsociarAClienteRENVEREL.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "IntentarAsociarAClienteRENVEREL", True))
        Me.IntentarAsociarAClienteRENVEREL.Location = New System.Drawing.Point(28, 189)
        Me.IntentarAsociarAClienteRENVEREL.Name = "IntentarAsociarAClienteRENVEREL"
        Me.IntentarAsociarAClienteRENVEREL.Size = New System.Drawing.Size(291, 19)
        Me.IntentarAsociarAClienteRENVEREL.TabIndex = 448
        Me.IntentarAsociarAClienteRENVEREL.Text = "Asociar a Cliente RENVEREL (por mail o teléfono)"
        '
        'CoverManagerConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(736, 359)
        Me.Name = "FormConfigCoverManager"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.SalonEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverManagerData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticuloApertura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RestaurantID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigTabs.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfigTabs As TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents CoverManagerData As CapaDatos.DsCoverManager
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ArticuloApertura As TellaNoEditorTexto
    Friend WithEvents RestaurantID As TellaNoEditorTextoShared
    Friend WithEvents CodigoTellaNoEditorNumerico As TellaNoEditorNumerico
    Friend WithEvents FormaPagoSearchButton As TellaNoBotonBuscador
    Friend WithEvents FormaPagoLabel As TellaNoLabelAsociado
    Friend WithEvents LblFormaPago As Label
    Friend WithEvents FormaPago As TellaNoEditorNumerico
    Friend WithEvents ArticuloSearchButton As TellaNoBotonBuscador
    Friend WithEvents ArticuloLabel As TellaNoLabelAsociado
    Friend WithEvents lblSalon As Label
    Friend WithEvents SalonEditor As TellaNoEditorNumerico
    Friend WithEvents SalonMaintenanceButton As TellaNoBotonMto
    Friend WithEvents SalonSearchButton As TellaNoBotonBuscador
    Friend WithEvents SalonLabel As TellaNoLabelAsociado
    Friend WithEvents ArticuloMaintenanceButton As TellaNoBotonMto
    Friend WithEvents FormaPagoMaintenanceButton As TellaNoBotonMto
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents BottomToolStrip As TellaNoToolStrip
    Friend WithEvents DeleteLineButton As ToolStripButton
    Friend WithEvents IntentarAsociarAClienteRENVEREL As TellaNoEditorCheck
End Class
