<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleOfferEditForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.OfferEditPanel = New System.Windows.Forms.Panel()
        Me.GroupBoxOfertasHOS = New System.Windows.Forms.GroupBox()
        Me.GiftOfferGroupHos = New System.Windows.Forms.GroupBox()
        Me.DepartmentOfferLookupHos = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftDeptSearchButtonHos = New CapaUtil.TellaNoBotonBuscador()
        Me.Oferta2_Dep_RegaloHOSLabel = New System.Windows.Forms.Label()
        Me.GiftDeptEditorHos = New CapaUtil.TellaNoEditorNumerico()
        Me.OfferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArticulos = New CapaDatos.DsArticulos()
        Me.GiftUnitsLabelHos = New System.Windows.Forms.Label()
        Me.Oferta2_Descrip_RegaloHOSLabel = New System.Windows.Forms.Label()
        Me.GiftTextBoxHos = New System.Windows.Forms.TextBox()
        Me.Oferta2_x_Uds_RegaloHOSLabel = New System.Windows.Forms.Label()
        Me.GiftQtyEditorHos = New CapaUtil.TellaNoEditorNumerico()
        Me.EveryUnitsLabelHos = New System.Windows.Forms.Label()
        Me.Oferta2_Cada_x_UdsHOSLabel = New System.Windows.Forms.Label()
        Me.EveryQtyEditorHos = New CapaUtil.TellaNoEditorNumerico()
        Me.OfferTypeOptionHos = New CapaUtil.TellaNoEditorOption()
        Me.OfferTypeLabelHos = New System.Windows.Forms.Label()
        Me.CommerceOffersGroup = New System.Windows.Forms.GroupBox()
        Me.OfferDescLabel = New System.Windows.Forms.Label()
        Me.GiftOfferGroup = New System.Windows.Forms.GroupBox()
        Me.DepartmentOfferLookup = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftDeptSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Oferta2_Dep_RegaloLabel = New System.Windows.Forms.Label()
        Me.Oferta2_Dep_Regalo = New CapaUtil.TellaNoEditorNumerico()
        Me.GiftUnitsLabel = New System.Windows.Forms.Label()
        Me.ArticleOfferLookup = New CapaUtil.TellaNoLabelAsociado()
        Me.Oferta2_Descrip_RegaloLabel = New System.Windows.Forms.Label()
        Me.Oferta2_Descrip_Regalo = New System.Windows.Forms.TextBox()
        Me.GiftArticleSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Oferta2_Plu_RegaloLabel = New System.Windows.Forms.Label()
        Me.Oferta2_Plu_Regalo = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta2_x_Uds_RegaloLabel = New System.Windows.Forms.Label()
        Me.Oferta2_x_Uds_Regalo = New CapaUtil.TellaNoEditorNumerico()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Oferta2_Cada_x_UdsLabel = New System.Windows.Forms.Label()
        Me.Oferta2_Cada_x_Uds = New CapaUtil.TellaNoEditorNumerico()
        Me.Prefijo_Texto_Oferta = New CapaUtil.TellaNoEditorTexto()
        Me.SetOfferGroup = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Oferta4_PrecioLabel = New System.Windows.Forms.Label()
        Me.Oferta4_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta4_Cada_x_UdsLabel = New System.Windows.Forms.Label()
        Me.Oferta4_Cada_x_Uds = New CapaUtil.TellaNoEditorNumerico()
        Me.PriceOrDiscountGroup = New System.Windows.Forms.GroupBox()
        Me.Oferta1_DtoLabel = New System.Windows.Forms.Label()
        Me.Oferta1_Dto = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta1_PrecioLabel = New System.Windows.Forms.Label()
        Me.Oferta1_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.SecondUnitsGroup = New System.Windows.Forms.GroupBox()
        Me.Oferta3_Precio_SiguientesLabel = New System.Windows.Forms.Label()
        Me.Oferta3_Precio_Siguientes = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta3_Siguientes_x_UdsLabel = New System.Windows.Forms.Label()
        Me.Oferta3_Siguientes_x_Uds = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta3_Precio_Primeras = New CapaUtil.TellaNoEditorNumerico()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Oferta3_TipoPrecio_Primeras = New CapaUtil.TellaNoEditorOption()
        Me.Oferta3_Primeras_x_UdsLabel = New System.Windows.Forms.Label()
        Me.Oferta3_Primeras_x_Uds = New CapaUtil.TellaNoEditorNumerico()
        Me.OfferTypeLabel = New System.Windows.Forms.Label()
        Me.Tipo_Oferta_Activa = New CapaUtil.TellaNoEditorOption()
        Me.Fecha_Final_OfertaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Final_Oferta = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Inicial_OfertaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Inicial_Oferta = New CapaUtil.TellaNoEditorFecha()
        Me.GroupBoxOferta5 = New System.Windows.Forms.GroupBox()
        Me.Tier4DiscountLabel = New System.Windows.Forms.Label()
        Me.Tier4PriceLabel = New System.Windows.Forms.Label()
        Me.Tier4UntilLabel = New System.Windows.Forms.Label()
        Me.Tier4FromLabel = New System.Windows.Forms.Label()
        Me.Tier3DiscountLabel = New System.Windows.Forms.Label()
        Me.Tier3PriceLabel = New System.Windows.Forms.Label()
        Me.Tier3UntilLabel = New System.Windows.Forms.Label()
        Me.Tier3FromLabel = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Oferta5_Descuento_4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Precio_4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Hasta_x_Uds_4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Desde_x_Uds_4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Descuento_3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Precio_3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Hasta_x_Uds_3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Desde_x_Uds_3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Descuento_2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Precio_2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Hasta_x_Uds_2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Desde_x_Uds_2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Descuento_1Label = New System.Windows.Forms.Label()
        Me.Oferta5_Descuento_1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Precio_1Label = New System.Windows.Forms.Label()
        Me.Oferta5_Precio_1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Hasta_x_Uds_1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Oferta5_Desde_x_Uds_1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Tier1UntilLabel = New System.Windows.Forms.Label()
        Me.Tier1FromLabel = New System.Windows.Forms.Label()
        Me.SelectionParamsGroup = New System.Windows.Forms.GroupBox()
        Me.ProfileSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.OnlyOfferLabel = New System.Windows.Forms.Label()
        Me.AllArticlesLabel = New System.Windows.Forms.Label()
        Me.ArticleValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ProfileValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ArticleDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ProfileDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ArticleTitleLabel = New System.Windows.Forms.Label()
        Me.ProfileTitleLabel = New System.Windows.Forms.Label()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ValidationErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.OfferEditPanel.SuspendLayout()
        Me.GroupBoxOfertasHOS.SuspendLayout()
        Me.GiftOfferGroupHos.SuspendLayout()
        CType(Me.GiftDeptEditorHos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GiftQtyEditorHos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EveryQtyEditorHos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferTypeOptionHos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommerceOffersGroup.SuspendLayout()
        Me.GiftOfferGroup.SuspendLayout()
        CType(Me.Oferta2_Dep_Regalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta2_Plu_Regalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta2_x_Uds_Regalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta2_Cada_x_Uds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prefijo_Texto_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SetOfferGroup.SuspendLayout()
        CType(Me.Oferta4_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta4_Cada_x_Uds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PriceOrDiscountGroup.SuspendLayout()
        CType(Me.Oferta1_Dto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta1_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondUnitsGroup.SuspendLayout()
        CType(Me.Oferta3_Precio_Siguientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta3_Siguientes_x_Uds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta3_Precio_Primeras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta3_TipoPrecio_Primeras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta3_Primeras_x_Uds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Oferta_Activa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Final_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Inicial_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOferta5.SuspendLayout()
        CType(Me.Oferta5_Descuento_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Precio_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Hasta_x_Uds_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Desde_x_Uds_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Descuento_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Precio_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Hasta_x_Uds_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Desde_x_Uds_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Descuento_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Precio_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Hasta_x_Uds_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Desde_x_Uds_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Descuento_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Precio_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Hasta_x_Uds_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oferta5_Desde_x_Uds_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectionParamsGroup.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OfferEditPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(863, 706)
        '
        'OfferEditPanel
        '
        Me.OfferEditPanel.BackColor = System.Drawing.Color.White
        Me.OfferEditPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OfferEditPanel.Controls.Add(Me.GroupBoxOfertasHOS)
        Me.OfferEditPanel.Controls.Add(Me.CommerceOffersGroup)
        Me.OfferEditPanel.Controls.Add(Me.SelectionParamsGroup)
        Me.OfferEditPanel.Controls.Add(Me.ButtonPanel)
        Me.OfferEditPanel.Location = New System.Drawing.Point(3, 7)
        Me.OfferEditPanel.Name = "PanelModOfertaArticulo"
        Me.OfferEditPanel.Size = New System.Drawing.Size(856, 693)
        Me.OfferEditPanel.TabIndex = 82
        '
        'GroupBoxOfertasHOS
        '
        Me.GroupBoxOfertasHOS.BackColor = System.Drawing.Color.White
        Me.GroupBoxOfertasHOS.Controls.Add(Me.GiftOfferGroupHos)
        Me.GroupBoxOfertasHOS.Controls.Add(Me.OfferTypeOptionHos)
        Me.GroupBoxOfertasHOS.Controls.Add(Me.OfferTypeLabelHos)
        Me.GroupBoxOfertasHOS.Location = New System.Drawing.Point(8, 132)
        Me.GroupBoxOfertasHOS.Name = "GroupBoxOfertasHOS"
        Me.GroupBoxOfertasHOS.Size = New System.Drawing.Size(816, 465)
        Me.GroupBoxOfertasHOS.TabIndex = 14
        Me.GroupBoxOfertasHOS.TabStop = False
        Me.GroupBoxOfertasHOS.Text = "Ofertas"
        '
        'GiftOfferGroupHos
        '
        Me.GiftOfferGroupHos.Controls.Add(Me.DepartmentOfferLookupHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.GiftDeptSearchButtonHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.Oferta2_Dep_RegaloHOSLabel)
        Me.GiftOfferGroupHos.Controls.Add(Me.GiftDeptEditorHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.GiftUnitsLabelHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.Oferta2_Descrip_RegaloHOSLabel)
        Me.GiftOfferGroupHos.Controls.Add(Me.GiftTextBoxHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.Oferta2_x_Uds_RegaloHOSLabel)
        Me.GiftOfferGroupHos.Controls.Add(Me.GiftQtyEditorHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.EveryUnitsLabelHos)
        Me.GiftOfferGroupHos.Controls.Add(Me.Oferta2_Cada_x_UdsHOSLabel)
        Me.GiftOfferGroupHos.Controls.Add(Me.EveryQtyEditorHos)
        Me.GiftOfferGroupHos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GiftOfferGroupHos.Location = New System.Drawing.Point(83, 178)
        Me.GiftOfferGroupHos.Name = "GroupBoxOferta2HOS"
        Me.GiftOfferGroupHos.Size = New System.Drawing.Size(642, 190)
        Me.GiftOfferGroupHos.TabIndex = 10
        Me.GiftOfferGroupHos.TabStop = False
        Me.GiftOfferGroupHos.Text = "Oferta de Regalo"
        '
        'DepartmentOfferLookupHos
        '
        Me.DepartmentOfferLookupHos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentOfferLookupHos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentOfferLookupHos.Cfg01_ControlEnlace = Nothing
        Me.DepartmentOfferLookupHos.cfg02_TablaLectura = Nothing
        Me.DepartmentOfferLookupHos.cfg03_ColumnaLectura = Nothing
        Me.DepartmentOfferLookupHos.cfg04_ColumnaMostrar = Nothing
        Me.DepartmentOfferLookupHos.Location = New System.Drawing.Point(397, 87)
        Me.DepartmentOfferLookupHos.Name = "CaDepartamentoOfertaHOS"
        Me.DepartmentOfferLookupHos.Size = New System.Drawing.Size(204, 20)
        Me.DepartmentOfferLookupHos.TabIndex = 444
        Me.DepartmentOfferLookupHos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentOfferLookupHos.UseMnemonic = False
        '
        'GiftDeptSearchButtonHos
        '
        Me.GiftDeptSearchButtonHos.CausesValidation = False
        Me.GiftDeptSearchButtonHos.Cfg01_ControlEnlace = Nothing
        Me.GiftDeptSearchButtonHos.Cfg02_TablaSQL = Nothing
        Me.GiftDeptSearchButtonHos.Cfg03_ColumnasSQL = "*"
        Me.GiftDeptSearchButtonHos.Cfg04_WhereSQL = ""
        Me.GiftDeptSearchButtonHos.Cfg05_OrderBySQL = ""
        Me.GiftDeptSearchButtonHos.Cfg06_Enlazado_A_Clave = False
        Me.GiftDeptSearchButtonHos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftDeptSearchButtonHos.Location = New System.Drawing.Point(362, 87)
        Me.GiftDeptSearchButtonHos.Name = "BuscarDepOfertaRegaloHOS"
        Me.GiftDeptSearchButtonHos.Size = New System.Drawing.Size(29, 21)
        Me.GiftDeptSearchButtonHos.TabIndex = 443
        Me.GiftDeptSearchButtonHos.TabStop = False
        Me.GiftDeptSearchButtonHos.Text = "..."
        Me.GiftDeptSearchButtonHos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftDeptSearchButtonHos.UseVisualStyleBackColor = True
        '
        'Oferta2_Dep_RegaloHOSLabel
        '
        Me.Oferta2_Dep_RegaloHOSLabel.AutoSize = True
        Me.Oferta2_Dep_RegaloHOSLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Dep_RegaloHOSLabel.Location = New System.Drawing.Point(231, 89)
        Me.Oferta2_Dep_RegaloHOSLabel.Name = "Oferta2_Dep_RegaloHOSLabel"
        Me.Oferta2_Dep_RegaloHOSLabel.Size = New System.Drawing.Size(67, 15)
        Me.Oferta2_Dep_RegaloHOSLabel.TabIndex = 441
        Me.Oferta2_Dep_RegaloHOSLabel.Text = "del depart."
        '
        'GiftDeptEditorHos
        '
        Me.GiftDeptEditorHos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_Dep_Regalo", True))
        Me.GiftDeptEditorHos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GiftDeptEditorHos.Location = New System.Drawing.Point(306, 86)
        Me.GiftDeptEditorHos.Name = "Oferta2_Dep_RegaloHOS"
        Me.GiftDeptEditorHos.Size = New System.Drawing.Size(50, 22)
        Me.GiftDeptEditorHos.TabIndex = 442
        Me.GiftDeptEditorHos.Value = Nothing
        '
        'OfferBindingSource
        '
        Me.OfferBindingSource.DataMember = "Articulos"
        Me.OfferBindingSource.DataSource = Me.DsArticulos
        '
        'DsArticulos
        '
        Me.DsArticulos.DataSetName = "DsArticulos"
        Me.DsArticulos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GiftUnitsLabelHos
        '
        Me.GiftUnitsLabelHos.AutoSize = True
        Me.GiftUnitsLabelHos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftUnitsLabelHos.Location = New System.Drawing.Point(166, 89)
        Me.GiftUnitsLabelHos.Name = "Label78"
        Me.GiftUnitsLabelHos.Size = New System.Drawing.Size(59, 15)
        Me.GiftUnitsLabelHos.TabIndex = 440
        Me.GiftUnitsLabelHos.Text = "unidades"
        '
        'Oferta2_Descrip_RegaloHOSLabel
        '
        Me.Oferta2_Descrip_RegaloHOSLabel.AutoSize = True
        Me.Oferta2_Descrip_RegaloHOSLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Descrip_RegaloHOSLabel.Location = New System.Drawing.Point(23, 141)
        Me.Oferta2_Descrip_RegaloHOSLabel.Name = "Oferta2_Descrip_RegaloHOSLabel"
        Me.Oferta2_Descrip_RegaloHOSLabel.Size = New System.Drawing.Size(77, 15)
        Me.Oferta2_Descrip_RegaloHOSLabel.TabIndex = 431
        Me.Oferta2_Descrip_RegaloHOSLabel.Text = "Texto Oferta"
        '
        'GiftTextBoxHos
        '
        Me.GiftTextBoxHos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfferBindingSource, "Oferta2_Descrip_Regalo", True))
        Me.GiftTextBoxHos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GiftTextBoxHos.Location = New System.Drawing.Point(105, 139)
        Me.GiftTextBoxHos.Name = "Oferta2_Descrip_RegaloHOS"
        Me.GiftTextBoxHos.Size = New System.Drawing.Size(100, 21)
        Me.GiftTextBoxHos.TabIndex = 432
        '
        'Oferta2_x_Uds_RegaloHOSLabel
        '
        Me.Oferta2_x_Uds_RegaloHOSLabel.AutoSize = True
        Me.Oferta2_x_Uds_RegaloHOSLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_x_Uds_RegaloHOSLabel.Location = New System.Drawing.Point(23, 89)
        Me.Oferta2_x_Uds_RegaloHOSLabel.Name = "Oferta2_x_Uds_RegaloHOSLabel"
        Me.Oferta2_x_Uds_RegaloHOSLabel.Size = New System.Drawing.Size(51, 15)
        Me.Oferta2_x_Uds_RegaloHOSLabel.TabIndex = 3
        Me.Oferta2_x_Uds_RegaloHOSLabel.Text = "Regalar"
        '
        'GiftQtyEditorHos
        '
        Me.GiftQtyEditorHos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_x_Uds_Regalo", True))
        Me.GiftQtyEditorHos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GiftQtyEditorHos.Location = New System.Drawing.Point(105, 86)
        Me.GiftQtyEditorHos.Name = "Oferta2_x_Uds_RegaloHOS"
        Me.GiftQtyEditorHos.Size = New System.Drawing.Size(58, 22)
        Me.GiftQtyEditorHos.TabIndex = 4
        Me.GiftQtyEditorHos.Value = Nothing
        '
        'EveryUnitsLabelHos
        '
        Me.EveryUnitsLabelHos.AutoSize = True
        Me.EveryUnitsLabelHos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EveryUnitsLabelHos.Location = New System.Drawing.Point(166, 47)
        Me.EveryUnitsLabelHos.Name = "Label82"
        Me.EveryUnitsLabelHos.Size = New System.Drawing.Size(59, 15)
        Me.EveryUnitsLabelHos.TabIndex = 2
        Me.EveryUnitsLabelHos.Text = "unidades"
        '
        'Oferta2_Cada_x_UdsHOSLabel
        '
        Me.Oferta2_Cada_x_UdsHOSLabel.AutoSize = True
        Me.Oferta2_Cada_x_UdsHOSLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Cada_x_UdsHOSLabel.Location = New System.Drawing.Point(23, 47)
        Me.Oferta2_Cada_x_UdsHOSLabel.Name = "Oferta2_Cada_x_UdsHOSLabel"
        Me.Oferta2_Cada_x_UdsHOSLabel.Size = New System.Drawing.Size(58, 15)
        Me.Oferta2_Cada_x_UdsHOSLabel.TabIndex = 0
        Me.Oferta2_Cada_x_UdsHOSLabel.Text = "Por cada"
        '
        'EveryQtyEditorHos
        '
        Me.EveryQtyEditorHos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_Cada_x_Uds", True))
        Me.EveryQtyEditorHos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EveryQtyEditorHos.Location = New System.Drawing.Point(105, 44)
        Me.EveryQtyEditorHos.Name = "Oferta2_Cada_x_UdsHOS"
        Me.EveryQtyEditorHos.Size = New System.Drawing.Size(58, 22)
        Me.EveryQtyEditorHos.TabIndex = 1
        Me.EveryQtyEditorHos.Value = Nothing
        '
        'OfferTypeOptionHos
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.OfferTypeOptionHos.Appearance = Appearance1
        Me.OfferTypeOptionHos.BackColor = System.Drawing.Color.Transparent
        Me.OfferTypeOptionHos.BloquearEdicion = False
        Me.OfferTypeOptionHos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OfferTypeOptionHos.CheckedIndex = 0
        Me.OfferTypeOptionHos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Tipo_Oferta_Activa", True))
        Me.OfferTypeOptionHos.ItemAppearance = Appearance2
        ValueListItem1.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem1.DisplayText = "Sin Oferta"
        ValueListItem2.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem2.DisplayText = "Oferta de Regalo"
        Me.OfferTypeOptionHos.Items.Add(ValueListItem1)
        Me.OfferTypeOptionHos.Items.Add(ValueListItem2)
        Me.OfferTypeOptionHos.ItemSpacingVertical = 1
        Me.OfferTypeOptionHos.Location = New System.Drawing.Point(315, 98)
        Me.OfferTypeOptionHos.Name = "Tipo_Oferta_ActivaHOS"
        Me.OfferTypeOptionHos.Size = New System.Drawing.Size(231, 63)
        Me.OfferTypeOptionHos.TabIndex = 9
        Me.OfferTypeOptionHos.Text = "Sin Oferta"
        '
        'OfferTypeLabelHos
        '
        Me.OfferTypeLabelHos.AutoSize = True
        Me.OfferTypeLabelHos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferTypeLabelHos.Location = New System.Drawing.Point(213, 98)
        Me.OfferTypeLabelHos.Name = "Tipo_Oferta_ActivaHOSLabel"
        Me.OfferTypeLabelHos.Size = New System.Drawing.Size(90, 15)
        Me.OfferTypeLabelHos.TabIndex = 8
        Me.OfferTypeLabelHos.Text = "Tipo de Oferta:"
        '
        'CommerceOffersGroup
        '
        Me.CommerceOffersGroup.BackColor = System.Drawing.Color.White
        Me.CommerceOffersGroup.Controls.Add(Me.OfferDescLabel)
        Me.CommerceOffersGroup.Controls.Add(Me.GiftOfferGroup)
        Me.CommerceOffersGroup.Controls.Add(Me.Prefijo_Texto_Oferta)
        Me.CommerceOffersGroup.Controls.Add(Me.SetOfferGroup)
        Me.CommerceOffersGroup.Controls.Add(Me.PriceOrDiscountGroup)
        Me.CommerceOffersGroup.Controls.Add(Me.SecondUnitsGroup)
        Me.CommerceOffersGroup.Controls.Add(Me.OfferTypeLabel)
        Me.CommerceOffersGroup.Controls.Add(Me.Tipo_Oferta_Activa)
        Me.CommerceOffersGroup.Controls.Add(Me.Fecha_Final_OfertaLabel)
        Me.CommerceOffersGroup.Controls.Add(Me.Fecha_Final_Oferta)
        Me.CommerceOffersGroup.Controls.Add(Me.Fecha_Inicial_OfertaLabel)
        Me.CommerceOffersGroup.Controls.Add(Me.Fecha_Inicial_Oferta)
        Me.CommerceOffersGroup.Controls.Add(Me.GroupBoxOferta5)
        Me.CommerceOffersGroup.Location = New System.Drawing.Point(8, 132)
        Me.CommerceOffersGroup.Name = "GroupBoxOfertasCOMERCIO"
        Me.CommerceOffersGroup.Size = New System.Drawing.Size(816, 465)
        Me.CommerceOffersGroup.TabIndex = 79
        Me.CommerceOffersGroup.TabStop = False
        Me.CommerceOffersGroup.Text = "Ofertas"
        '
        'OfferDescLabel
        '
        Me.OfferDescLabel.AutoSize = True
        Me.OfferDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferDescLabel.Location = New System.Drawing.Point(170, 70)
        Me.OfferDescLabel.Name = "Desc_OfertaLabel"
        Me.OfferDescLabel.Size = New System.Drawing.Size(78, 15)
        Me.OfferDescLabel.TabIndex = 13
        Me.OfferDescLabel.Text = "Desc. Oferta"
        '
        'GiftOfferGroup
        '
        Me.GiftOfferGroup.Controls.Add(Me.DepartmentOfferLookup)
        Me.GiftOfferGroup.Controls.Add(Me.GiftDeptSearchButton)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Dep_RegaloLabel)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Dep_Regalo)
        Me.GiftOfferGroup.Controls.Add(Me.GiftUnitsLabel)
        Me.GiftOfferGroup.Controls.Add(Me.ArticleOfferLookup)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Descrip_RegaloLabel)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Descrip_Regalo)
        Me.GiftOfferGroup.Controls.Add(Me.GiftArticleSearchButton)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Plu_RegaloLabel)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Plu_Regalo)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_x_Uds_RegaloLabel)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_x_Uds_Regalo)
        Me.GiftOfferGroup.Controls.Add(Me.Label21)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Cada_x_UdsLabel)
        Me.GiftOfferGroup.Controls.Add(Me.Oferta2_Cada_x_Uds)
        Me.GiftOfferGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GiftOfferGroup.Location = New System.Drawing.Point(100, 200)
        Me.GiftOfferGroup.Name = "GroupBoxOferta2"
        Me.GiftOfferGroup.Size = New System.Drawing.Size(642, 190)
        Me.GiftOfferGroup.TabIndex = 7
        Me.GiftOfferGroup.TabStop = False
        Me.GiftOfferGroup.Text = "Oferta de Regalo"
        '
        'DepartmentOfferLookup
        '
        Me.DepartmentOfferLookup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentOfferLookup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentOfferLookup.Cfg01_ControlEnlace = Nothing
        Me.DepartmentOfferLookup.cfg02_TablaLectura = Nothing
        Me.DepartmentOfferLookup.cfg03_ColumnaLectura = Nothing
        Me.DepartmentOfferLookup.cfg04_ColumnaMostrar = Nothing
        Me.DepartmentOfferLookup.Location = New System.Drawing.Point(403, 105)
        Me.DepartmentOfferLookup.Name = "CaDepartamentoOferta"
        Me.DepartmentOfferLookup.Size = New System.Drawing.Size(204, 20)
        Me.DepartmentOfferLookup.TabIndex = 444
        Me.DepartmentOfferLookup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentOfferLookup.UseMnemonic = False
        '
        'GiftDeptSearchButton
        '
        Me.GiftDeptSearchButton.CausesValidation = False
        Me.GiftDeptSearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftDeptSearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftDeptSearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftDeptSearchButton.Cfg04_WhereSQL = ""
        Me.GiftDeptSearchButton.Cfg05_OrderBySQL = ""
        Me.GiftDeptSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftDeptSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftDeptSearchButton.Location = New System.Drawing.Point(368, 105)
        Me.GiftDeptSearchButton.Name = "BuscarDepOfertaRegalo"
        Me.GiftDeptSearchButton.Size = New System.Drawing.Size(29, 21)
        Me.GiftDeptSearchButton.TabIndex = 443
        Me.GiftDeptSearchButton.TabStop = False
        Me.GiftDeptSearchButton.Text = "..."
        Me.GiftDeptSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftDeptSearchButton.UseVisualStyleBackColor = True
        '
        'Oferta2_Dep_RegaloLabel
        '
        Me.Oferta2_Dep_RegaloLabel.AutoSize = True
        Me.Oferta2_Dep_RegaloLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Dep_RegaloLabel.Location = New System.Drawing.Point(237, 107)
        Me.Oferta2_Dep_RegaloLabel.Name = "Oferta2_Dep_RegaloLabel"
        Me.Oferta2_Dep_RegaloLabel.Size = New System.Drawing.Size(67, 15)
        Me.Oferta2_Dep_RegaloLabel.TabIndex = 441
        Me.Oferta2_Dep_RegaloLabel.Text = "del depart."
        '
        'Oferta2_Dep_Regalo
        '
        Me.Oferta2_Dep_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_Dep_Regalo", True))
        Me.Oferta2_Dep_Regalo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta2_Dep_Regalo.Location = New System.Drawing.Point(312, 104)
        Me.Oferta2_Dep_Regalo.Name = "Oferta2_Dep_Regalo"
        Me.Oferta2_Dep_Regalo.Size = New System.Drawing.Size(50, 22)
        Me.Oferta2_Dep_Regalo.TabIndex = 442
        Me.Oferta2_Dep_Regalo.Value = Nothing
        '
        'GiftUnitsLabel
        '
        Me.GiftUnitsLabel.AutoSize = True
        Me.GiftUnitsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftUnitsLabel.Location = New System.Drawing.Point(166, 89)
        Me.GiftUnitsLabel.Name = "Label76"
        Me.GiftUnitsLabel.Size = New System.Drawing.Size(59, 15)
        Me.GiftUnitsLabel.TabIndex = 440
        Me.GiftUnitsLabel.Text = "unidades"
        '
        'ArticleOfferLookup
        '
        Me.ArticleOfferLookup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleOfferLookup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleOfferLookup.Cfg01_ControlEnlace = Nothing
        Me.ArticleOfferLookup.cfg02_TablaLectura = Nothing
        Me.ArticleOfferLookup.cfg03_ColumnaLectura = Nothing
        Me.ArticleOfferLookup.cfg04_ColumnaMostrar = Nothing
        Me.ArticleOfferLookup.Location = New System.Drawing.Point(438, 73)
        Me.ArticleOfferLookup.Name = "CaArticuloOferta"
        Me.ArticleOfferLookup.Size = New System.Drawing.Size(169, 20)
        Me.ArticleOfferLookup.TabIndex = 439
        Me.ArticleOfferLookup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleOfferLookup.UseMnemonic = False
        '
        'Oferta2_Descrip_RegaloLabel
        '
        Me.Oferta2_Descrip_RegaloLabel.AutoSize = True
        Me.Oferta2_Descrip_RegaloLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Descrip_RegaloLabel.Location = New System.Drawing.Point(23, 141)
        Me.Oferta2_Descrip_RegaloLabel.Name = "Oferta2_Descrip_RegaloLabel"
        Me.Oferta2_Descrip_RegaloLabel.Size = New System.Drawing.Size(77, 15)
        Me.Oferta2_Descrip_RegaloLabel.TabIndex = 431
        Me.Oferta2_Descrip_RegaloLabel.Text = "Texto Oferta"
        '
        'Oferta2_Descrip_Regalo
        '
        Me.Oferta2_Descrip_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfferBindingSource, "Oferta2_Descrip_Regalo", True))
        Me.Oferta2_Descrip_Regalo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta2_Descrip_Regalo.Location = New System.Drawing.Point(105, 139)
        Me.Oferta2_Descrip_Regalo.Name = "Oferta2_Descrip_Regalo"
        Me.Oferta2_Descrip_Regalo.Size = New System.Drawing.Size(100, 21)
        Me.Oferta2_Descrip_Regalo.TabIndex = 432
        '
        'GiftArticleSearchButton
        '
        Me.GiftArticleSearchButton.CausesValidation = False
        Me.GiftArticleSearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftArticleSearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftArticleSearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftArticleSearchButton.Cfg04_WhereSQL = ""
        Me.GiftArticleSearchButton.Cfg05_OrderBySQL = ""
        Me.GiftArticleSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftArticleSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftArticleSearchButton.Location = New System.Drawing.Point(403, 72)
        Me.GiftArticleSearchButton.Name = "BuscarPluOfertaRegalo"
        Me.GiftArticleSearchButton.Size = New System.Drawing.Size(29, 21)
        Me.GiftArticleSearchButton.TabIndex = 431
        Me.GiftArticleSearchButton.TabStop = False
        Me.GiftArticleSearchButton.Text = "..."
        Me.GiftArticleSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftArticleSearchButton.UseVisualStyleBackColor = True
        '
        'Oferta2_Plu_RegaloLabel
        '
        Me.Oferta2_Plu_RegaloLabel.AutoSize = True
        Me.Oferta2_Plu_RegaloLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Plu_RegaloLabel.Location = New System.Drawing.Point(237, 75)
        Me.Oferta2_Plu_RegaloLabel.Name = "Oferta2_Plu_RegaloLabel"
        Me.Oferta2_Plu_RegaloLabel.Size = New System.Drawing.Size(70, 15)
        Me.Oferta2_Plu_RegaloLabel.TabIndex = 6
        Me.Oferta2_Plu_RegaloLabel.Text = "del artículo"
        '
        'Oferta2_Plu_Regalo
        '
        Me.Oferta2_Plu_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_Plu_Regalo", True))
        Me.Oferta2_Plu_Regalo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta2_Plu_Regalo.Location = New System.Drawing.Point(312, 72)
        Me.Oferta2_Plu_Regalo.Name = "Oferta2_Plu_Regalo"
        Me.Oferta2_Plu_Regalo.Size = New System.Drawing.Size(85, 22)
        Me.Oferta2_Plu_Regalo.TabIndex = 7
        Me.Oferta2_Plu_Regalo.Value = Nothing
        '
        'Oferta2_x_Uds_RegaloLabel
        '
        Me.Oferta2_x_Uds_RegaloLabel.AutoSize = True
        Me.Oferta2_x_Uds_RegaloLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_x_Uds_RegaloLabel.Location = New System.Drawing.Point(23, 89)
        Me.Oferta2_x_Uds_RegaloLabel.Name = "Oferta2_x_Uds_RegaloLabel"
        Me.Oferta2_x_Uds_RegaloLabel.Size = New System.Drawing.Size(51, 15)
        Me.Oferta2_x_Uds_RegaloLabel.TabIndex = 3
        Me.Oferta2_x_Uds_RegaloLabel.Text = "Regalar"
        '
        'Oferta2_x_Uds_Regalo
        '
        Me.Oferta2_x_Uds_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_x_Uds_Regalo", True))
        Me.Oferta2_x_Uds_Regalo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta2_x_Uds_Regalo.Location = New System.Drawing.Point(105, 86)
        Me.Oferta2_x_Uds_Regalo.Name = "Oferta2_x_Uds_Regalo"
        Me.Oferta2_x_Uds_Regalo.Size = New System.Drawing.Size(58, 22)
        Me.Oferta2_x_Uds_Regalo.TabIndex = 4
        Me.Oferta2_x_Uds_Regalo.Value = Nothing
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(166, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 15)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "unidades"
        '
        'Oferta2_Cada_x_UdsLabel
        '
        Me.Oferta2_Cada_x_UdsLabel.AutoSize = True
        Me.Oferta2_Cada_x_UdsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta2_Cada_x_UdsLabel.Location = New System.Drawing.Point(23, 47)
        Me.Oferta2_Cada_x_UdsLabel.Name = "Oferta2_Cada_x_UdsLabel"
        Me.Oferta2_Cada_x_UdsLabel.Size = New System.Drawing.Size(58, 15)
        Me.Oferta2_Cada_x_UdsLabel.TabIndex = 0
        Me.Oferta2_Cada_x_UdsLabel.Text = "Por cada"
        '
        'Oferta2_Cada_x_Uds
        '
        Me.Oferta2_Cada_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta2_Cada_x_Uds", True))
        Me.Oferta2_Cada_x_Uds.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta2_Cada_x_Uds.Location = New System.Drawing.Point(105, 44)
        Me.Oferta2_Cada_x_Uds.Name = "Oferta2_Cada_x_Uds"
        Me.Oferta2_Cada_x_Uds.Size = New System.Drawing.Size(58, 22)
        Me.Oferta2_Cada_x_Uds.TabIndex = 1
        Me.Oferta2_Cada_x_Uds.Value = Nothing
        '
        'Prefijo_Texto_Oferta
        '
        Me.Prefijo_Texto_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Prefijo_Texto_Oferta", True))
        Me.Prefijo_Texto_Oferta.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Prefijo_Texto_Oferta.Location = New System.Drawing.Point(256, 67)
        Me.Prefijo_Texto_Oferta.Name = "Prefijo_Texto_Oferta"
        Me.Prefijo_Texto_Oferta.Size = New System.Drawing.Size(66, 22)
        Me.Prefijo_Texto_Oferta.TabIndex = 12
        '
        'SetOfferGroup
        '
        Me.SetOfferGroup.Controls.Add(Me.Label24)
        Me.SetOfferGroup.Controls.Add(Me.Label23)
        Me.SetOfferGroup.Controls.Add(Me.Oferta4_PrecioLabel)
        Me.SetOfferGroup.Controls.Add(Me.Oferta4_Precio)
        Me.SetOfferGroup.Controls.Add(Me.Oferta4_Cada_x_UdsLabel)
        Me.SetOfferGroup.Controls.Add(Me.Oferta4_Cada_x_Uds)
        Me.SetOfferGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SetOfferGroup.Location = New System.Drawing.Point(100, 200)
        Me.SetOfferGroup.Name = "GroupBoxOferta4"
        Me.SetOfferGroup.Size = New System.Drawing.Size(350, 174)
        Me.SetOfferGroup.TabIndex = 7
        Me.SetOfferGroup.TabStop = False
        Me.SetOfferGroup.Text = "Oferta de Conjunto"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(173, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 15)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "la unidad"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(173, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 15)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "unidades"
        '
        'Oferta4_PrecioLabel
        '
        Me.Oferta4_PrecioLabel.AutoSize = True
        Me.Oferta4_PrecioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta4_PrecioLabel.Location = New System.Drawing.Point(53, 85)
        Me.Oferta4_PrecioLabel.Name = "Oferta4_PrecioLabel"
        Me.Oferta4_PrecioLabel.Size = New System.Drawing.Size(15, 15)
        Me.Oferta4_PrecioLabel.TabIndex = 2
        Me.Oferta4_PrecioLabel.Text = "A"
        '
        'Oferta4_Precio
        '
        Me.Oferta4_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta4_Precio", True))
        Me.Oferta4_Precio.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta4_Precio.Location = New System.Drawing.Point(84, 82)
        Me.Oferta4_Precio.Name = "Oferta4_Precio"
        Me.Oferta4_Precio.Size = New System.Drawing.Size(80, 22)
        Me.Oferta4_Precio.TabIndex = 3
        Me.Oferta4_Precio.Value = Nothing
        '
        'Oferta4_Cada_x_UdsLabel
        '
        Me.Oferta4_Cada_x_UdsLabel.AutoSize = True
        Me.Oferta4_Cada_x_UdsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta4_Cada_x_UdsLabel.Location = New System.Drawing.Point(52, 48)
        Me.Oferta4_Cada_x_UdsLabel.Name = "Oferta4_Cada_x_UdsLabel"
        Me.Oferta4_Cada_x_UdsLabel.Size = New System.Drawing.Size(36, 15)
        Me.Oferta4_Cada_x_UdsLabel.TabIndex = 0
        Me.Oferta4_Cada_x_UdsLabel.Text = "Cada"
        '
        'Oferta4_Cada_x_Uds
        '
        Me.Oferta4_Cada_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta4_Cada_x_Uds", True))
        Me.Oferta4_Cada_x_Uds.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta4_Cada_x_Uds.Location = New System.Drawing.Point(104, 45)
        Me.Oferta4_Cada_x_Uds.Name = "Oferta4_Cada_x_Uds"
        Me.Oferta4_Cada_x_Uds.Size = New System.Drawing.Size(60, 22)
        Me.Oferta4_Cada_x_Uds.TabIndex = 1
        Me.Oferta4_Cada_x_Uds.Value = Nothing
        '
        'PriceOrDiscountGroup
        '
        Me.PriceOrDiscountGroup.Controls.Add(Me.Oferta1_DtoLabel)
        Me.PriceOrDiscountGroup.Controls.Add(Me.Oferta1_Dto)
        Me.PriceOrDiscountGroup.Controls.Add(Me.Oferta1_PrecioLabel)
        Me.PriceOrDiscountGroup.Controls.Add(Me.Oferta1_Precio)
        Me.PriceOrDiscountGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PriceOrDiscountGroup.Location = New System.Drawing.Point(100, 200)
        Me.PriceOrDiscountGroup.Name = "GroupBoxOferta1"
        Me.PriceOrDiscountGroup.Size = New System.Drawing.Size(380, 174)
        Me.PriceOrDiscountGroup.TabIndex = 6
        Me.PriceOrDiscountGroup.TabStop = False
        Me.PriceOrDiscountGroup.Text = "Oferta de Precio o Descuento"
        '
        'Oferta1_DtoLabel
        '
        Me.Oferta1_DtoLabel.AutoSize = True
        Me.Oferta1_DtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta1_DtoLabel.Location = New System.Drawing.Point(55, 107)
        Me.Oferta1_DtoLabel.Name = "Oferta1_DtoLabel"
        Me.Oferta1_DtoLabel.Size = New System.Drawing.Size(88, 15)
        Me.Oferta1_DtoLabel.TabIndex = 2
        Me.Oferta1_DtoLabel.Text = "Descuento (%)"
        '
        'Oferta1_Dto
        '
        Me.Oferta1_Dto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta1_Dto", True))
        Me.Oferta1_Dto.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta1_Dto.Location = New System.Drawing.Point(152, 103)
        Me.Oferta1_Dto.Name = "Oferta1_Dto"
        Me.Oferta1_Dto.Size = New System.Drawing.Size(55, 22)
        Me.Oferta1_Dto.TabIndex = 3
        Me.Oferta1_Dto.Value = Nothing
        '
        'Oferta1_PrecioLabel
        '
        Me.Oferta1_PrecioLabel.AutoSize = True
        Me.Oferta1_PrecioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta1_PrecioLabel.Location = New System.Drawing.Point(55, 53)
        Me.Oferta1_PrecioLabel.Name = "Oferta1_PrecioLabel"
        Me.Oferta1_PrecioLabel.Size = New System.Drawing.Size(44, 15)
        Me.Oferta1_PrecioLabel.TabIndex = 0
        Me.Oferta1_PrecioLabel.Text = "Precio"
        '
        'Oferta1_Precio
        '
        Me.Oferta1_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta1_Precio", True))
        Me.Oferta1_Precio.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta1_Precio.Location = New System.Drawing.Point(152, 50)
        Me.Oferta1_Precio.Name = "Oferta1_Precio"
        Me.Oferta1_Precio.Size = New System.Drawing.Size(90, 22)
        Me.Oferta1_Precio.TabIndex = 1
        Me.Oferta1_Precio.Value = Nothing
        '
        'SecondUnitsGroup
        '
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Precio_SiguientesLabel)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Precio_Siguientes)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Siguientes_x_UdsLabel)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Siguientes_x_Uds)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Precio_Primeras)
        Me.SecondUnitsGroup.Controls.Add(Me.Label22)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_TipoPrecio_Primeras)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Primeras_x_UdsLabel)
        Me.SecondUnitsGroup.Controls.Add(Me.Oferta3_Primeras_x_Uds)
        Me.SecondUnitsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondUnitsGroup.Location = New System.Drawing.Point(100, 200)
        Me.SecondUnitsGroup.Name = "GroupBoxOferta3"
        Me.SecondUnitsGroup.Size = New System.Drawing.Size(530, 190)
        Me.SecondUnitsGroup.TabIndex = 7
        Me.SecondUnitsGroup.TabStop = False
        Me.SecondUnitsGroup.Text = "Oferta de Segundas Unidades"
        '
        'Oferta3_Precio_SiguientesLabel
        '
        Me.Oferta3_Precio_SiguientesLabel.AutoSize = True
        Me.Oferta3_Precio_SiguientesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta3_Precio_SiguientesLabel.Location = New System.Drawing.Point(133, 114)
        Me.Oferta3_Precio_SiguientesLabel.Name = "Oferta3_Precio_SiguientesLabel"
        Me.Oferta3_Precio_SiguientesLabel.Size = New System.Drawing.Size(76, 15)
        Me.Oferta3_Precio_SiguientesLabel.TabIndex = 7
        Me.Oferta3_Precio_SiguientesLabel.Text = "siguientes a"
        '
        'Oferta3_Precio_Siguientes
        '
        Me.Oferta3_Precio_Siguientes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta3_Precio_Siguientes", True))
        Me.Oferta3_Precio_Siguientes.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta3_Precio_Siguientes.Location = New System.Drawing.Point(215, 112)
        Me.Oferta3_Precio_Siguientes.Name = "Oferta3_Precio_Siguientes"
        Me.Oferta3_Precio_Siguientes.Size = New System.Drawing.Size(79, 22)
        Me.Oferta3_Precio_Siguientes.TabIndex = 8
        Me.Oferta3_Precio_Siguientes.Value = Nothing
        '
        'Oferta3_Siguientes_x_UdsLabel
        '
        Me.Oferta3_Siguientes_x_UdsLabel.AutoSize = True
        Me.Oferta3_Siguientes_x_UdsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta3_Siguientes_x_UdsLabel.Location = New System.Drawing.Point(33, 114)
        Me.Oferta3_Siguientes_x_UdsLabel.Name = "Oferta3_Siguientes_x_UdsLabel"
        Me.Oferta3_Siguientes_x_UdsLabel.Size = New System.Drawing.Size(28, 15)
        Me.Oferta3_Siguientes_x_UdsLabel.TabIndex = 5
        Me.Oferta3_Siguientes_x_UdsLabel.Text = "Las"
        '
        'Oferta3_Siguientes_x_Uds
        '
        Me.Oferta3_Siguientes_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta3_Siguientes_x_Uds", True))
        Me.Oferta3_Siguientes_x_Uds.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta3_Siguientes_x_Uds.Location = New System.Drawing.Point(67, 111)
        Me.Oferta3_Siguientes_x_Uds.Name = "Oferta3_Siguientes_x_Uds"
        Me.Oferta3_Siguientes_x_Uds.Size = New System.Drawing.Size(60, 22)
        Me.Oferta3_Siguientes_x_Uds.TabIndex = 6
        Me.Oferta3_Siguientes_x_Uds.Value = Nothing
        '
        'Oferta3_Precio_Primeras
        '
        Me.Oferta3_Precio_Primeras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta3_Precio_Primeras", True))
        Me.Oferta3_Precio_Primeras.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta3_Precio_Primeras.Location = New System.Drawing.Point(419, 60)
        Me.Oferta3_Precio_Primeras.Name = "Oferta3_Precio_Primeras"
        Me.Oferta3_Precio_Primeras.Size = New System.Drawing.Size(79, 22)
        Me.Oferta3_Precio_Primeras.TabIndex = 5
        Me.Oferta3_Precio_Primeras.Value = Nothing
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(133, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 15)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "primeras unidades"
        '
        'Oferta3_TipoPrecio_Primeras
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Oferta3_TipoPrecio_Primeras.Appearance = Appearance3
        Me.Oferta3_TipoPrecio_Primeras.BackColor = System.Drawing.Color.Transparent
        Me.Oferta3_TipoPrecio_Primeras.BloquearEdicion = False
        Me.Oferta3_TipoPrecio_Primeras.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Oferta3_TipoPrecio_Primeras.CheckedIndex = 0
        Me.Oferta3_TipoPrecio_Primeras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta3_TipoPrecio_Primeras", True))
        Me.Oferta3_TipoPrecio_Primeras.ItemAppearance = Appearance4
        ValueListItem3.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem3.DisplayText = "al precio normal"
        ValueListItem4.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem4.DisplayText = "al siguiente precio:"
        Me.Oferta3_TipoPrecio_Primeras.Items.Add(ValueListItem3)
        Me.Oferta3_TipoPrecio_Primeras.Items.Add(ValueListItem4)
        Me.Oferta3_TipoPrecio_Primeras.ItemSpacingVertical = 5
        Me.Oferta3_TipoPrecio_Primeras.Location = New System.Drawing.Point(255, 42)
        Me.Oferta3_TipoPrecio_Primeras.Name = "Oferta3_TipoPrecio_Primeras"
        Me.Oferta3_TipoPrecio_Primeras.Size = New System.Drawing.Size(158, 48)
        Me.Oferta3_TipoPrecio_Primeras.TabIndex = 3
        Me.Oferta3_TipoPrecio_Primeras.Text = "al precio normal"
        '
        'Oferta3_Primeras_x_UdsLabel
        '
        Me.Oferta3_Primeras_x_UdsLabel.AutoSize = True
        Me.Oferta3_Primeras_x_UdsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oferta3_Primeras_x_UdsLabel.Location = New System.Drawing.Point(33, 52)
        Me.Oferta3_Primeras_x_UdsLabel.Name = "Oferta3_Primeras_x_UdsLabel"
        Me.Oferta3_Primeras_x_UdsLabel.Size = New System.Drawing.Size(28, 15)
        Me.Oferta3_Primeras_x_UdsLabel.TabIndex = 0
        Me.Oferta3_Primeras_x_UdsLabel.Text = "Las"
        '
        'Oferta3_Primeras_x_Uds
        '
        Me.Oferta3_Primeras_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta3_Primeras_x_Uds", True))
        Me.Oferta3_Primeras_x_Uds.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta3_Primeras_x_Uds.Location = New System.Drawing.Point(67, 49)
        Me.Oferta3_Primeras_x_Uds.Name = "Oferta3_Primeras_x_Uds"
        Me.Oferta3_Primeras_x_Uds.Size = New System.Drawing.Size(60, 22)
        Me.Oferta3_Primeras_x_Uds.TabIndex = 1
        Me.Oferta3_Primeras_x_Uds.Value = Nothing
        '
        'OfferTypeLabel
        '
        Me.OfferTypeLabel.AutoSize = True
        Me.OfferTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferTypeLabel.Location = New System.Drawing.Point(170, 100)
        Me.OfferTypeLabel.Name = "Tipo_Oferta_ActivaLabel"
        Me.OfferTypeLabel.Size = New System.Drawing.Size(90, 15)
        Me.OfferTypeLabel.TabIndex = 4
        Me.OfferTypeLabel.Text = "Tipo de Oferta:"
        '
        'Tipo_Oferta_Activa
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Tipo_Oferta_Activa.Appearance = Appearance5
        Me.Tipo_Oferta_Activa.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Oferta_Activa.BloquearEdicion = False
        Me.Tipo_Oferta_Activa.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Oferta_Activa.CheckedIndex = 0
        Me.Tipo_Oferta_Activa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Tipo_Oferta_Activa", True))
        Me.Tipo_Oferta_Activa.ItemAppearance = Appearance6
        ValueListItem5.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem5.DisplayText = "Sin Oferta"
        ValueListItem6.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem6.DisplayText = "Oferta de Precio o Descuento"
        ValueListItem7.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem7.DisplayText = "Oferta de Regalo"
        ValueListItem8.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem8.DisplayText = "Oferta de Segundas Unidades"
        ValueListItem9.DataValue = New Decimal(New Integer() {4, 0, 0, 0})
        ValueListItem9.DisplayText = "Oferta de Conjunto"
        ValueListItem10.DataValue = 5
        ValueListItem10.DisplayText = "Oferta Precio por Cantidad"
        Me.Tipo_Oferta_Activa.Items.Add(ValueListItem5)
        Me.Tipo_Oferta_Activa.Items.Add(ValueListItem6)
        Me.Tipo_Oferta_Activa.Items.Add(ValueListItem7)
        Me.Tipo_Oferta_Activa.Items.Add(ValueListItem8)
        Me.Tipo_Oferta_Activa.Items.Add(ValueListItem9)
        Me.Tipo_Oferta_Activa.Items.Add(ValueListItem10)
        Me.Tipo_Oferta_Activa.ItemSpacingVertical = 1
        Me.Tipo_Oferta_Activa.Location = New System.Drawing.Point(272, 100)
        Me.Tipo_Oferta_Activa.Name = "Tipo_Oferta_Activa"
        Me.Tipo_Oferta_Activa.Size = New System.Drawing.Size(274, 104)
        Me.Tipo_Oferta_Activa.TabIndex = 5
        Me.Tipo_Oferta_Activa.Text = "Sin Oferta"
        '
        'Fecha_Final_OfertaLabel
        '
        Me.Fecha_Final_OfertaLabel.AutoSize = True
        Me.Fecha_Final_OfertaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Final_OfertaLabel.Location = New System.Drawing.Point(445, 41)
        Me.Fecha_Final_OfertaLabel.Name = "Fecha_Final_OfertaLabel"
        Me.Fecha_Final_OfertaLabel.Size = New System.Drawing.Size(70, 15)
        Me.Fecha_Final_OfertaLabel.TabIndex = 2
        Me.Fecha_Final_OfertaLabel.Text = "Fecha Final"
        '
        'Fecha_Final_Oferta
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Final_Oferta.Appearance = Appearance7
        Me.Fecha_Final_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Fecha_Final_Oferta", True))
        Me.Fecha_Final_Oferta.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Final_Oferta.Location = New System.Drawing.Point(524, 38)
        Me.Fecha_Final_Oferta.Name = "Fecha_Final_Oferta"
        Me.Fecha_Final_Oferta.Size = New System.Drawing.Size(95, 22)
        Me.Fecha_Final_Oferta.TabIndex = 3
        '
        'Fecha_Inicial_OfertaLabel
        '
        Me.Fecha_Inicial_OfertaLabel.AutoSize = True
        Me.Fecha_Inicial_OfertaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Inicial_OfertaLabel.Location = New System.Drawing.Point(170, 41)
        Me.Fecha_Inicial_OfertaLabel.Name = "Fecha_Inicial_OfertaLabel"
        Me.Fecha_Inicial_OfertaLabel.Size = New System.Drawing.Size(77, 15)
        Me.Fecha_Inicial_OfertaLabel.TabIndex = 0
        Me.Fecha_Inicial_OfertaLabel.Text = "Fecha Inicial"
        '
        'Fecha_Inicial_Oferta
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Inicial_Oferta.Appearance = Appearance8
        Me.Fecha_Inicial_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Fecha_Inicial_Oferta", True))
        Me.Fecha_Inicial_Oferta.DataFilter = ZFiltroGridFecha2
        Me.Fecha_Inicial_Oferta.Location = New System.Drawing.Point(256, 38)
        Me.Fecha_Inicial_Oferta.Name = "Fecha_Inicial_Oferta"
        Me.Fecha_Inicial_Oferta.Size = New System.Drawing.Size(95, 22)
        Me.Fecha_Inicial_Oferta.TabIndex = 1
        '
        'GroupBoxOferta5
        '
        Me.GroupBoxOferta5.Controls.Add(Me.Tier4DiscountLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier4PriceLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier4UntilLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier4FromLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier3DiscountLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier3PriceLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier3UntilLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier3FromLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Label51)
        Me.GroupBoxOferta5.Controls.Add(Me.Label52)
        Me.GroupBoxOferta5.Controls.Add(Me.Label53)
        Me.GroupBoxOferta5.Controls.Add(Me.Label54)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Descuento_4)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Precio_4)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Hasta_x_Uds_4)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Desde_x_Uds_4)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Descuento_3)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Precio_3)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Hasta_x_Uds_3)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Desde_x_Uds_3)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Descuento_2)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Precio_2)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Hasta_x_Uds_2)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Desde_x_Uds_2)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Descuento_1Label)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Descuento_1)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Precio_1Label)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Precio_1)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Hasta_x_Uds_1)
        Me.GroupBoxOferta5.Controls.Add(Me.Oferta5_Desde_x_Uds_1)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier1UntilLabel)
        Me.GroupBoxOferta5.Controls.Add(Me.Tier1FromLabel)
        Me.GroupBoxOferta5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxOferta5.Location = New System.Drawing.Point(100, 200)
        Me.GroupBoxOferta5.Name = "GroupBoxOferta5"
        Me.GroupBoxOferta5.Size = New System.Drawing.Size(654, 173)
        Me.GroupBoxOferta5.TabIndex = 8
        Me.GroupBoxOferta5.TabStop = False
        Me.GroupBoxOferta5.Text = "Oferta Precio por Cantidad"
        '
        'Tier4DiscountLabel
        '
        Me.Tier4DiscountLabel.AutoSize = True
        Me.Tier4DiscountLabel.Location = New System.Drawing.Point(461, 125)
        Me.Tier4DiscountLabel.Name = "Label59"
        Me.Tier4DiscountLabel.Size = New System.Drawing.Size(88, 15)
        Me.Tier4DiscountLabel.TabIndex = 32
        Me.Tier4DiscountLabel.Text = "Descuento (%)"
        '
        'Tier4PriceLabel
        '
        Me.Tier4PriceLabel.AutoSize = True
        Me.Tier4PriceLabel.Location = New System.Drawing.Point(309, 125)
        Me.Tier4PriceLabel.Name = "Label60"
        Me.Tier4PriceLabel.Size = New System.Drawing.Size(44, 15)
        Me.Tier4PriceLabel.TabIndex = 31
        Me.Tier4PriceLabel.Text = "Precio"
        '
        'Tier4UntilLabel
        '
        Me.Tier4UntilLabel.AutoSize = True
        Me.Tier4UntilLabel.Location = New System.Drawing.Point(184, 125)
        Me.Tier4UntilLabel.Name = "Label61"
        Me.Tier4UntilLabel.Size = New System.Drawing.Size(40, 15)
        Me.Tier4UntilLabel.TabIndex = 30
        Me.Tier4UntilLabel.Text = "Hasta"
        '
        'Tier4FromLabel
        '
        Me.Tier4FromLabel.AutoSize = True
        Me.Tier4FromLabel.Location = New System.Drawing.Point(49, 125)
        Me.Tier4FromLabel.Name = "Label62"
        Me.Tier4FromLabel.Size = New System.Drawing.Size(43, 15)
        Me.Tier4FromLabel.TabIndex = 29
        Me.Tier4FromLabel.Text = "Desde"
        '
        'Tier3DiscountLabel
        '
        Me.Tier3DiscountLabel.AutoSize = True
        Me.Tier3DiscountLabel.Location = New System.Drawing.Point(461, 97)
        Me.Tier3DiscountLabel.Name = "Label55"
        Me.Tier3DiscountLabel.Size = New System.Drawing.Size(88, 15)
        Me.Tier3DiscountLabel.TabIndex = 28
        Me.Tier3DiscountLabel.Text = "Descuento (%)"
        '
        'Tier3PriceLabel
        '
        Me.Tier3PriceLabel.AutoSize = True
        Me.Tier3PriceLabel.Location = New System.Drawing.Point(309, 97)
        Me.Tier3PriceLabel.Name = "Label56"
        Me.Tier3PriceLabel.Size = New System.Drawing.Size(44, 15)
        Me.Tier3PriceLabel.TabIndex = 27
        Me.Tier3PriceLabel.Text = "Precio"
        '
        'Tier3UntilLabel
        '
        Me.Tier3UntilLabel.AutoSize = True
        Me.Tier3UntilLabel.Location = New System.Drawing.Point(184, 97)
        Me.Tier3UntilLabel.Name = "Label57"
        Me.Tier3UntilLabel.Size = New System.Drawing.Size(40, 15)
        Me.Tier3UntilLabel.TabIndex = 26
        Me.Tier3UntilLabel.Text = "Hasta"
        '
        'Tier3FromLabel
        '
        Me.Tier3FromLabel.AutoSize = True
        Me.Tier3FromLabel.Location = New System.Drawing.Point(49, 97)
        Me.Tier3FromLabel.Name = "Label58"
        Me.Tier3FromLabel.Size = New System.Drawing.Size(43, 15)
        Me.Tier3FromLabel.TabIndex = 25
        Me.Tier3FromLabel.Text = "Desde"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(461, 69)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 15)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = "Descuento (%)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(309, 69)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(44, 15)
        Me.Label52.TabIndex = 23
        Me.Label52.Text = "Precio"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(184, 69)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 15)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "Hasta"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(49, 69)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(43, 15)
        Me.Label54.TabIndex = 21
        Me.Label54.Text = "Desde"
        '
        'Oferta5_Descuento_4
        '
        Me.Oferta5_Descuento_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Descuento_4", True))
        Me.Oferta5_Descuento_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Descuento_4.Location = New System.Drawing.Point(556, 121)
        Me.Oferta5_Descuento_4.Name = "Oferta5_Descuento_4"
        Me.Oferta5_Descuento_4.Size = New System.Drawing.Size(50, 22)
        Me.Oferta5_Descuento_4.TabIndex = 20
        Me.Oferta5_Descuento_4.Value = Nothing
        '
        'Oferta5_Precio_4
        '
        Me.Oferta5_Precio_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Precio_4", True))
        Me.Oferta5_Precio_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Precio_4.Location = New System.Drawing.Point(359, 121)
        Me.Oferta5_Precio_4.Name = "Oferta5_Precio_4"
        Me.Oferta5_Precio_4.Size = New System.Drawing.Size(73, 22)
        Me.Oferta5_Precio_4.TabIndex = 19
        Me.Oferta5_Precio_4.Value = Nothing
        '
        'Oferta5_Hasta_x_Uds_4
        '
        Me.Oferta5_Hasta_x_Uds_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Hasta_x_Uds_4", True))
        Me.Oferta5_Hasta_x_Uds_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Hasta_x_Uds_4.Location = New System.Drawing.Point(230, 121)
        Me.Oferta5_Hasta_x_Uds_4.Name = "Oferta5_Hasta_x_Uds_4"
        Me.Oferta5_Hasta_x_Uds_4.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Hasta_x_Uds_4.TabIndex = 18
        Me.Oferta5_Hasta_x_Uds_4.Value = Nothing
        '
        'Oferta5_Desde_x_Uds_4
        '
        Me.Oferta5_Desde_x_Uds_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Desde_x_Uds_4", True))
        Me.Oferta5_Desde_x_Uds_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Desde_x_Uds_4.Location = New System.Drawing.Point(98, 121)
        Me.Oferta5_Desde_x_Uds_4.Name = "Oferta5_Desde_x_Uds_4"
        Me.Oferta5_Desde_x_Uds_4.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Desde_x_Uds_4.TabIndex = 17
        Me.Oferta5_Desde_x_Uds_4.Value = Nothing
        '
        'Oferta5_Descuento_3
        '
        Me.Oferta5_Descuento_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Descuento_3", True))
        Me.Oferta5_Descuento_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Descuento_3.Location = New System.Drawing.Point(556, 93)
        Me.Oferta5_Descuento_3.Name = "Oferta5_Descuento_3"
        Me.Oferta5_Descuento_3.Size = New System.Drawing.Size(50, 22)
        Me.Oferta5_Descuento_3.TabIndex = 16
        Me.Oferta5_Descuento_3.Value = Nothing
        '
        'Oferta5_Precio_3
        '
        Me.Oferta5_Precio_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Precio_3", True))
        Me.Oferta5_Precio_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Precio_3.Location = New System.Drawing.Point(359, 93)
        Me.Oferta5_Precio_3.Name = "Oferta5_Precio_3"
        Me.Oferta5_Precio_3.Size = New System.Drawing.Size(73, 22)
        Me.Oferta5_Precio_3.TabIndex = 15
        Me.Oferta5_Precio_3.Value = Nothing
        '
        'Oferta5_Hasta_x_Uds_3
        '
        Me.Oferta5_Hasta_x_Uds_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Hasta_x_Uds_3", True))
        Me.Oferta5_Hasta_x_Uds_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Hasta_x_Uds_3.Location = New System.Drawing.Point(230, 93)
        Me.Oferta5_Hasta_x_Uds_3.Name = "Oferta5_Hasta_x_Uds_3"
        Me.Oferta5_Hasta_x_Uds_3.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Hasta_x_Uds_3.TabIndex = 14
        Me.Oferta5_Hasta_x_Uds_3.Value = Nothing
        '
        'Oferta5_Desde_x_Uds_3
        '
        Me.Oferta5_Desde_x_Uds_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Desde_x_Uds_3", True))
        Me.Oferta5_Desde_x_Uds_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Desde_x_Uds_3.Location = New System.Drawing.Point(98, 93)
        Me.Oferta5_Desde_x_Uds_3.Name = "Oferta5_Desde_x_Uds_3"
        Me.Oferta5_Desde_x_Uds_3.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Desde_x_Uds_3.TabIndex = 13
        Me.Oferta5_Desde_x_Uds_3.Value = Nothing
        '
        'Oferta5_Descuento_2
        '
        Me.Oferta5_Descuento_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Descuento_2", True))
        Me.Oferta5_Descuento_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Descuento_2.Location = New System.Drawing.Point(556, 65)
        Me.Oferta5_Descuento_2.Name = "Oferta5_Descuento_2"
        Me.Oferta5_Descuento_2.Size = New System.Drawing.Size(50, 22)
        Me.Oferta5_Descuento_2.TabIndex = 12
        Me.Oferta5_Descuento_2.Value = Nothing
        '
        'Oferta5_Precio_2
        '
        Me.Oferta5_Precio_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Precio_2", True))
        Me.Oferta5_Precio_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Precio_2.Location = New System.Drawing.Point(359, 65)
        Me.Oferta5_Precio_2.Name = "Oferta5_Precio_2"
        Me.Oferta5_Precio_2.Size = New System.Drawing.Size(73, 22)
        Me.Oferta5_Precio_2.TabIndex = 11
        Me.Oferta5_Precio_2.Value = Nothing
        '
        'Oferta5_Hasta_x_Uds_2
        '
        Me.Oferta5_Hasta_x_Uds_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Hasta_x_Uds_2", True))
        Me.Oferta5_Hasta_x_Uds_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Hasta_x_Uds_2.Location = New System.Drawing.Point(230, 65)
        Me.Oferta5_Hasta_x_Uds_2.Name = "Oferta5_Hasta_x_Uds_2"
        Me.Oferta5_Hasta_x_Uds_2.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Hasta_x_Uds_2.TabIndex = 10
        Me.Oferta5_Hasta_x_Uds_2.Value = Nothing
        '
        'Oferta5_Desde_x_Uds_2
        '
        Me.Oferta5_Desde_x_Uds_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Desde_x_Uds_2", True))
        Me.Oferta5_Desde_x_Uds_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Desde_x_Uds_2.Location = New System.Drawing.Point(98, 65)
        Me.Oferta5_Desde_x_Uds_2.Name = "Oferta5_Desde_x_Uds_2"
        Me.Oferta5_Desde_x_Uds_2.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Desde_x_Uds_2.TabIndex = 9
        Me.Oferta5_Desde_x_Uds_2.Value = Nothing
        '
        'Oferta5_Descuento_1Label
        '
        Me.Oferta5_Descuento_1Label.AutoSize = True
        Me.Oferta5_Descuento_1Label.Location = New System.Drawing.Point(461, 41)
        Me.Oferta5_Descuento_1Label.Name = "Oferta5_Descuento_1Label"
        Me.Oferta5_Descuento_1Label.Size = New System.Drawing.Size(88, 15)
        Me.Oferta5_Descuento_1Label.TabIndex = 6
        Me.Oferta5_Descuento_1Label.Text = "Descuento (%)"
        '
        'Oferta5_Descuento_1
        '
        Me.Oferta5_Descuento_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Descuento_1", True))
        Me.Oferta5_Descuento_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Descuento_1.Location = New System.Drawing.Point(556, 37)
        Me.Oferta5_Descuento_1.Name = "Oferta5_Descuento_1"
        Me.Oferta5_Descuento_1.Size = New System.Drawing.Size(50, 22)
        Me.Oferta5_Descuento_1.TabIndex = 7
        Me.Oferta5_Descuento_1.Value = Nothing
        '
        'Oferta5_Precio_1Label
        '
        Me.Oferta5_Precio_1Label.AutoSize = True
        Me.Oferta5_Precio_1Label.Location = New System.Drawing.Point(309, 41)
        Me.Oferta5_Precio_1Label.Name = "Oferta5_Precio_1Label"
        Me.Oferta5_Precio_1Label.Size = New System.Drawing.Size(44, 15)
        Me.Oferta5_Precio_1Label.TabIndex = 4
        Me.Oferta5_Precio_1Label.Text = "Precio"
        '
        'Oferta5_Precio_1
        '
        Me.Oferta5_Precio_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Precio_1", True))
        Me.Oferta5_Precio_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Precio_1.Location = New System.Drawing.Point(359, 37)
        Me.Oferta5_Precio_1.Name = "Oferta5_Precio_1"
        Me.Oferta5_Precio_1.Size = New System.Drawing.Size(73, 22)
        Me.Oferta5_Precio_1.TabIndex = 5
        Me.Oferta5_Precio_1.Value = Nothing
        '
        'Oferta5_Hasta_x_Uds_1
        '
        Me.Oferta5_Hasta_x_Uds_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Hasta_x_Uds_1", True))
        Me.Oferta5_Hasta_x_Uds_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Hasta_x_Uds_1.Location = New System.Drawing.Point(230, 37)
        Me.Oferta5_Hasta_x_Uds_1.Name = "Oferta5_Hasta_x_Uds_1"
        Me.Oferta5_Hasta_x_Uds_1.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Hasta_x_Uds_1.TabIndex = 4
        Me.Oferta5_Hasta_x_Uds_1.Value = Nothing
        '
        'Oferta5_Desde_x_Uds_1
        '
        Me.Oferta5_Desde_x_Uds_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OfferBindingSource, "Oferta5_Desde_x_Uds_1", True))
        Me.Oferta5_Desde_x_Uds_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Oferta5_Desde_x_Uds_1.Location = New System.Drawing.Point(98, 37)
        Me.Oferta5_Desde_x_Uds_1.Name = "Oferta5_Desde_x_Uds_1"
        Me.Oferta5_Desde_x_Uds_1.Size = New System.Drawing.Size(54, 22)
        Me.Oferta5_Desde_x_Uds_1.TabIndex = 3
        Me.Oferta5_Desde_x_Uds_1.Value = Nothing
        '
        'Tier1UntilLabel
        '
        Me.Tier1UntilLabel.AutoSize = True
        Me.Tier1UntilLabel.Location = New System.Drawing.Point(184, 41)
        Me.Tier1UntilLabel.Name = "Oferta5_Hasta_x_Uds_1Label"
        Me.Tier1UntilLabel.Size = New System.Drawing.Size(40, 15)
        Me.Tier1UntilLabel.TabIndex = 2
        Me.Tier1UntilLabel.Text = "Hasta"
        '
        'Tier1FromLabel
        '
        Me.Tier1FromLabel.AutoSize = True
        Me.Tier1FromLabel.Location = New System.Drawing.Point(49, 41)
        Me.Tier1FromLabel.Name = "Oferta5_Desde_x_Uds_1Label"
        Me.Tier1FromLabel.Size = New System.Drawing.Size(43, 15)
        Me.Tier1FromLabel.TabIndex = 0
        Me.Tier1FromLabel.Text = "Desde"
        '
        'SelectionParamsGroup
        '
        Me.SelectionParamsGroup.BackColor = System.Drawing.Color.Transparent
        Me.SelectionParamsGroup.Controls.Add(Me.ProfileSearchButton)
        Me.SelectionParamsGroup.Controls.Add(Me.ArticleSearchButton)
        Me.SelectionParamsGroup.Controls.Add(Me.OnlyOfferLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.AllArticlesLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.ArticleValueLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.ProfileValueLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.ArticleDescriptionLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.ProfileDescriptionLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.ArticleTitleLabel)
        Me.SelectionParamsGroup.Controls.Add(Me.ProfileTitleLabel)
        Me.SelectionParamsGroup.Location = New System.Drawing.Point(8, 4)
        Me.SelectionParamsGroup.Name = "GroupBoxSeleccionParametros"
        Me.SelectionParamsGroup.Size = New System.Drawing.Size(816, 122)
        Me.SelectionParamsGroup.TabIndex = 78
        Me.SelectionParamsGroup.TabStop = False
        Me.SelectionParamsGroup.Text = "Parámetros de Selección"
        '
        'ProfileSearchButton
        '
        Me.ProfileSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ProfileSearchButton.CausesValidation = False
        Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileSearchButton.Location = New System.Drawing.Point(217, 34)
        Me.ProfileSearchButton.Name = "ButtonBuscarPerfil"
        Me.ProfileSearchButton.Size = New System.Drawing.Size(47, 23)
        Me.ProfileSearchButton.TabIndex = 466
        Me.ProfileSearchButton.TabStop = False
        Me.ProfileSearchButton.Text = ". . ."
        Me.ProfileSearchButton.UseVisualStyleBackColor = False
        '
        'ArticleSearchButton
        '
        Me.ArticleSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleSearchButton.CausesValidation = False
        Me.ArticleSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton.Location = New System.Drawing.Point(217, 63)
        Me.ArticleSearchButton.Name = "ButtonBuscarArticulo"
        Me.ArticleSearchButton.Size = New System.Drawing.Size(47, 23)
        Me.ArticleSearchButton.TabIndex = 465
        Me.ArticleSearchButton.TabStop = False
        Me.ArticleSearchButton.Text = ". . ."
        Me.ArticleSearchButton.UseVisualStyleBackColor = False
        '
        'OnlyOfferLabel
        '
        Me.OnlyOfferLabel.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.OnlyOfferLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OnlyOfferLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnlyOfferLabel.ForeColor = System.Drawing.Color.Black
        Me.OnlyOfferLabel.Location = New System.Drawing.Point(723, 63)
        Me.OnlyOfferLabel.Name = "LabelVisualizacionArtSoloOferta"
        Me.OnlyOfferLabel.Size = New System.Drawing.Size(80, 23)
        Me.OnlyOfferLabel.TabIndex = 411
        Me.OnlyOfferLabel.Text = "Solo Oferta"
        Me.OnlyOfferLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AllArticlesLabel
        '
        Me.AllArticlesLabel.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.AllArticlesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AllArticlesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllArticlesLabel.ForeColor = System.Drawing.Color.Black
        Me.AllArticlesLabel.Location = New System.Drawing.Point(637, 63)
        Me.AllArticlesLabel.Name = "LabelVisualizacionArtTodos"
        Me.AllArticlesLabel.Size = New System.Drawing.Size(80, 23)
        Me.AllArticlesLabel.TabIndex = 410
        Me.AllArticlesLabel.Text = "Todos"
        Me.AllArticlesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ArticleValueLabel
        '
        Me.ArticleValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleValueLabel.Location = New System.Drawing.Point(140, 63)
        Me.ArticleValueLabel.Name = "LabelArticulo"
        Me.ArticleValueLabel.Size = New System.Drawing.Size(71, 23)
        Me.ArticleValueLabel.TabIndex = 407
        Me.ArticleValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ArticleValueLabel.Value = Nothing
        Me.ArticleValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ProfileValueLabel
        '
        Me.ProfileValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileValueLabel.Location = New System.Drawing.Point(140, 35)
        Me.ProfileValueLabel.Name = "LabelPerfil"
        Me.ProfileValueLabel.Size = New System.Drawing.Size(71, 23)
        Me.ProfileValueLabel.TabIndex = 406
        Me.ProfileValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProfileValueLabel.Value = Nothing
        Me.ProfileValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ArticleDescriptionLabel
        '
        Me.ArticleDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleDescriptionLabel.Location = New System.Drawing.Point(270, 63)
        Me.ArticleDescriptionLabel.Name = "LabelDescripcionArticulo"
        Me.ArticleDescriptionLabel.Size = New System.Drawing.Size(361, 23)
        Me.ArticleDescriptionLabel.TabIndex = 108
        Me.ArticleDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleDescriptionLabel.Value = Nothing
        Me.ArticleDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ProfileDescriptionLabel
        '
        Me.ProfileDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileDescriptionLabel.Location = New System.Drawing.Point(270, 35)
        Me.ProfileDescriptionLabel.Name = "LabelDescripcionPerfil"
        Me.ProfileDescriptionLabel.Size = New System.Drawing.Size(361, 23)
        Me.ProfileDescriptionLabel.TabIndex = 103
        Me.ProfileDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProfileDescriptionLabel.Value = Nothing
        Me.ProfileDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ArticleTitleLabel
        '
        Me.ArticleTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTitleLabel.Location = New System.Drawing.Point(9, 63)
        Me.ArticleTitleLabel.Name = "LabelTituloArtículo"
        Me.ArticleTitleLabel.Size = New System.Drawing.Size(94, 23)
        Me.ArticleTitleLabel.TabIndex = 82
        Me.ArticleTitleLabel.Text = "Artículo"
        Me.ArticleTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProfileTitleLabel
        '
        Me.ProfileTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileTitleLabel.Location = New System.Drawing.Point(9, 35)
        Me.ProfileTitleLabel.Name = "LabelTituloPerfil"
        Me.ProfileTitleLabel.Size = New System.Drawing.Size(94, 23)
        Me.ProfileTitleLabel.TabIndex = 64
        Me.ProfileTitleLabel.Text = "Nº de Perfil"
        Me.ProfileTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.CancelButton)
        Me.ButtonPanel.Controls.Add(Me.SaveButton)
        Me.ButtonPanel.Controls.Add(Me.KeyboardButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Controls.Add(Me.HelpButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(8, 603)
        Me.ButtonPanel.Name = "p_botones"
        Me.ButtonPanel.Size = New System.Drawing.Size(816, 70)
        Me.ButtonPanel.TabIndex = 77
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance9
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(329, 13)
        Me.CancelButton.Name = "ButtonCancelar"
        Me.CancelButton.PressedAppearance = Appearance9
        Me.CancelButton.Size = New System.Drawing.Size(156, 43)
        Me.CancelButton.TabIndex = 121
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance10
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(167, 13)
        Me.SaveButton.Name = "ButtonGuardar"
        Me.SaveButton.PressedAppearance = Appearance10
        Me.SaveButton.Size = New System.Drawing.Size(156, 43)
        Me.SaveButton.TabIndex = 120
        Me.SaveButton.Text = "GUARDAR"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance11
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(491, 13)
        Me.KeyboardButton.Name = "ButtonTeclado"
        Me.KeyboardButton.PressedAppearance = Appearance11
        Me.KeyboardButton.Size = New System.Drawing.Size(156, 43)
        Me.KeyboardButton.TabIndex = 118
        Me.KeyboardButton.Text = "TECLADO"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance12
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(653, 13)
        Me.ExitButton.Name = "ButtonSalir"
        Me.ExitButton.PressedAppearance = Appearance12
        Me.ExitButton.Size = New System.Drawing.Size(156, 43)
        Me.ExitButton.TabIndex = 27
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance13
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(5, 13)
        Me.HelpButton.Name = "ButtonAyuda"
        Me.HelpButton.PressedAppearance = Appearance13
        Me.HelpButton.Size = New System.Drawing.Size(156, 43)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ValidationErrorProvider
        '
        Me.ValidationErrorProvider.ContainerControl = Me
        '
        'ArticleOfferEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 706)
        Me.Name = "FormModOfertaArticulo"
        Me.Text = "MODIFICACIÓN DE OFERTAS DE ARTÍCULOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.OfferEditPanel.ResumeLayout(False)
        Me.GroupBoxOfertasHOS.ResumeLayout(False)
        Me.GroupBoxOfertasHOS.PerformLayout()
        Me.GiftOfferGroupHos.ResumeLayout(False)
        Me.GiftOfferGroupHos.PerformLayout()
        CType(Me.GiftDeptEditorHos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GiftQtyEditorHos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EveryQtyEditorHos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferTypeOptionHos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CommerceOffersGroup.ResumeLayout(False)
        Me.CommerceOffersGroup.PerformLayout()
        Me.GiftOfferGroup.ResumeLayout(False)
        Me.GiftOfferGroup.PerformLayout()
        CType(Me.Oferta2_Dep_Regalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta2_Plu_Regalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta2_x_Uds_Regalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta2_Cada_x_Uds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prefijo_Texto_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SetOfferGroup.ResumeLayout(False)
        Me.SetOfferGroup.PerformLayout()
        CType(Me.Oferta4_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta4_Cada_x_Uds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PriceOrDiscountGroup.ResumeLayout(False)
        Me.PriceOrDiscountGroup.PerformLayout()
        CType(Me.Oferta1_Dto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta1_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondUnitsGroup.ResumeLayout(False)
        Me.SecondUnitsGroup.PerformLayout()
        CType(Me.Oferta3_Precio_Siguientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta3_Siguientes_x_Uds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta3_Precio_Primeras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta3_TipoPrecio_Primeras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta3_Primeras_x_Uds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Oferta_Activa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Final_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Inicial_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOferta5.ResumeLayout(False)
        Me.GroupBoxOferta5.PerformLayout()
        CType(Me.Oferta5_Descuento_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Precio_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Hasta_x_Uds_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Desde_x_Uds_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Descuento_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Precio_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Hasta_x_Uds_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Desde_x_Uds_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Descuento_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Precio_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Hasta_x_Uds_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Desde_x_Uds_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Descuento_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Precio_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Hasta_x_Uds_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oferta5_Desde_x_Uds_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectionParamsGroup.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OfferEditPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectionParamsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ArticleDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DsArticulos As CapaDatos.DsArticulos
    Friend WithEvents OfferBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommerceOffersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OfferDescLabel As System.Windows.Forms.Label
    Friend WithEvents GiftOfferGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DepartmentOfferLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftDeptSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Oferta2_Dep_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Dep_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GiftUnitsLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleOfferLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Oferta2_Descrip_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Descrip_Regalo As System.Windows.Forms.TextBox
    Friend WithEvents GiftArticleSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Oferta2_Plu_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Plu_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_x_Uds_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_x_Uds_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Cada_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Prefijo_Texto_Oferta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SetOfferGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Oferta4_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta4_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta4_Cada_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta4_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PriceOrDiscountGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Oferta1_DtoLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta1_Dto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta1_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta1_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SecondUnitsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Oferta3_Precio_SiguientesLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Precio_Siguientes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Siguientes_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Siguientes_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Precio_Primeras As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Oferta3_TipoPrecio_Primeras As CapaUtil.TellaNoEditorOption
    Friend WithEvents Oferta3_Primeras_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Primeras_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OfferTypeLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Oferta_Activa As CapaUtil.TellaNoEditorOption
    Friend WithEvents Fecha_Final_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Final_Oferta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Fecha_Inicial_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Inicial_Oferta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents GroupBoxOferta5 As System.Windows.Forms.GroupBox
    Friend WithEvents Tier4DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents Tier4PriceLabel As System.Windows.Forms.Label
    Friend WithEvents Tier4UntilLabel As System.Windows.Forms.Label
    Friend WithEvents Tier4FromLabel As System.Windows.Forms.Label
    Friend WithEvents Tier3DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents Tier3PriceLabel As System.Windows.Forms.Label
    Friend WithEvents Tier3UntilLabel As System.Windows.Forms.Label
    Friend WithEvents Tier3FromLabel As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Descuento_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_1Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Descuento_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_1Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Precio_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tier1UntilLabel As System.Windows.Forms.Label
    Friend WithEvents Tier1FromLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ArticleValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ValidationErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents OnlyOfferLabel As System.Windows.Forms.Label
    Friend WithEvents AllArticlesLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBoxOfertasHOS As System.Windows.Forms.GroupBox
    Friend WithEvents GiftOfferGroupHos As System.Windows.Forms.GroupBox
    Friend WithEvents DepartmentOfferLookupHos As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftDeptSearchButtonHos As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Oferta2_Dep_RegaloHOSLabel As System.Windows.Forms.Label
    Friend WithEvents GiftDeptEditorHos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GiftUnitsLabelHos As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Descrip_RegaloHOSLabel As System.Windows.Forms.Label
    Friend WithEvents GiftTextBoxHos As System.Windows.Forms.TextBox
    Friend WithEvents Oferta2_x_Uds_RegaloHOSLabel As System.Windows.Forms.Label
    Friend WithEvents GiftQtyEditorHos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EveryUnitsLabelHos As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Cada_x_UdsHOSLabel As System.Windows.Forms.Label
    Friend WithEvents EveryQtyEditorHos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OfferTypeOptionHos As CapaUtil.TellaNoEditorOption
    Friend WithEvents OfferTypeLabelHos As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonClick
End Class
