<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodigoBarrasCompuestoForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
		Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
		Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodBarrasCompuesto")
		Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
		Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo", -1, 15012008)
		Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoCampo")
		Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Texto")
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim ValueList1 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(15012008)
		Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
		Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.BorrarLineaButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.PanelInsertar = New System.Windows.Forms.Panel()
		Me.CamposComboEditor = New CapaUtil.TellaNoEditorCombo()
		Me.CamposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.CodigoBarrasDataSet = New CapaDatos.DsCodigoBarrasCompuesto()
		Me.TextoEditor = New CapaUtil.TellaNoEditorTexto()
		Me.AnyadirButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.TipoCampoOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
		Me.BajarLineaButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.SubirLineaButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid = New CapaUtil.TellaNoGrid()
		Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.CabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.EncriptarCheck = New CapaUtil.TellaNoEditorCheck()
		Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
		Me.CodigoLabel = New System.Windows.Forms.Label()
		Me.DescripcionLabel = New System.Windows.Forms.Label()
		Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
		Me.DescripcionEditor = New CapaUtil.TellaNoEditorTexto()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.PanelPpal.SuspendLayout()
		Me.PanelInsertar.SuspendLayout()
		CType(Me.CamposComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CamposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CodigoBarrasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TipoCampoOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CodigoBarrasCompuesto_LineasTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DescripcionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.Panel2)
		Me.PanelPpal.Size = New System.Drawing.Size(735, 599)
		Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
		'
		'BorrarLineaButton
		'
		Me.BorrarLineaButton.Appearance = Appearance1
		Me.BorrarLineaButton.BackColor = System.Drawing.Color.Transparent
		Me.BorrarLineaButton.ConHover = True
		Me.BorrarLineaButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.BorrarLineaButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
		Me.BorrarLineaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BorrarLineaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
		Me.BorrarLineaButton.Image = Nothing
		Me.BorrarLineaButton.Location = New System.Drawing.Point(671, 357)
		Me.BorrarLineaButton.Name = "TellaNoBotonBorrarLinea"
		Me.BorrarLineaButton.PressedAppearance = Appearance1
		Me.BorrarLineaButton.Size = New System.Drawing.Size(42, 43)
		Me.BorrarLineaButton.TabIndex = 4
		Me.BorrarLineaButton.Text = Nothing
		Me.BorrarLineaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.BorrarLineaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'PanelInsertar
		'
		Me.PanelInsertar.BackColor = System.Drawing.Color.White
		Me.PanelInsertar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PanelInsertar.Controls.Add(Me.CamposComboEditor)
		Me.PanelInsertar.Controls.Add(Me.TextoEditor)
		Me.PanelInsertar.Controls.Add(Me.AnyadirButton)
		Me.PanelInsertar.Controls.Add(Me.TipoCampoOptionSet)
		Me.PanelInsertar.Location = New System.Drawing.Point(8, 78)
		Me.PanelInsertar.Name = "PanelInsertar"
		Me.PanelInsertar.Size = New System.Drawing.Size(705, 97)
		Me.PanelInsertar.TabIndex = 1
		'
		'CamposComboEditor
		'
		Appearance4.BackColor = System.Drawing.Color.White
		Appearance4.BackColorDisabled = System.Drawing.Color.White
		Me.CamposComboEditor.Appearance = Appearance4
		Me.CamposComboEditor.BackColor = System.Drawing.Color.White
		Me.CamposComboEditor.DataSource = Me.CamposBindingSource
		Me.CamposComboEditor.DisplayMember = "Descripcion"
		Me.CamposComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
		Me.CamposComboEditor.Location = New System.Drawing.Point(208, 19)
		Me.CamposComboEditor.Name = "CodigoBarrasCompuesto_CamposTellaNoEditorCombo"
		Me.CamposComboEditor.Size = New System.Drawing.Size(484, 22)
		Me.CamposComboEditor.TabIndex = 6
		Me.CamposComboEditor.ValueMember = "Codigo"
		'
		'CamposBindingSource
		'
		Me.CamposBindingSource.DataMember = "CodigoBarrasCompuesto_Campos"
		Me.CamposBindingSource.DataSource = Me.CodigoBarrasDataSet
		'
		'CodigoBarrasDataSet
		'
		Me.CodigoBarrasDataSet.DataSetName = "DsCodigoBarrasCompuesto"
		Me.CodigoBarrasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'TextoEditor
		'
		Appearance3.BackColor = System.Drawing.Color.White
		Appearance3.BackColorDisabled = System.Drawing.Color.White
		Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
		Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
		Me.TextoEditor.Appearance = Appearance3
		Me.TextoEditor.Location = New System.Drawing.Point(208, 19)
		Me.TextoEditor.Name = "TellaNoEditorTextoAAnyadir"
		Me.TextoEditor.Size = New System.Drawing.Size(413, 22)
		Me.TextoEditor.TabIndex = 6
		'
		'AnyadirButton
		'
		Me.AnyadirButton.Appearance = Appearance6
		Me.AnyadirButton.BackColor = System.Drawing.Color.Transparent
		Me.AnyadirButton.ConHover = True
		Me.AnyadirButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.AnyadirButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
		Me.AnyadirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AnyadirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
		Me.AnyadirButton.Image = Nothing
		Me.AnyadirButton.Location = New System.Drawing.Point(532, 47)
		Me.AnyadirButton.Name = "TellaNoBotonAnyadir"
		Me.AnyadirButton.PressedAppearance = Appearance6
		Me.AnyadirButton.Size = New System.Drawing.Size(160, 38)
		Me.AnyadirButton.TabIndex = 3
		Me.AnyadirButton.Text = "Añadir "
		Me.AnyadirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AnyadirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'TipoCampoOptionSet
		'
		Me.TipoCampoOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
		Me.TipoCampoOptionSet.CheckedIndex = 0
		Me.TipoCampoOptionSet.ItemAppearance = Appearance5
		ValueListItem1.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
		ValueListItem1.DisplayText = "Separador / Comentario"
		ValueListItem2.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
		ValueListItem2.DisplayText = "Campo Asociado"
		Me.TipoCampoOptionSet.Items.Add(ValueListItem1)
		Me.TipoCampoOptionSet.Items.Add(ValueListItem2)
		Me.TipoCampoOptionSet.ItemSpacingVertical = 10
		Me.TipoCampoOptionSet.Location = New System.Drawing.Point(12, 7)
		Me.TipoCampoOptionSet.Name = "UltraOptionSetTipoCampo"
		Me.TipoCampoOptionSet.Size = New System.Drawing.Size(192, 47)
		Me.TipoCampoOptionSet.TabIndex = 0
		Me.TipoCampoOptionSet.Text = "Separador / Comentario"
		'
		'BajarLineaButton
		'
		Me.BajarLineaButton.Appearance = Appearance7
		Me.BajarLineaButton.BackColor = System.Drawing.Color.Transparent
		Me.BajarLineaButton.ConHover = True
		Me.BajarLineaButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.BajarLineaButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
		Me.BajarLineaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BajarLineaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
		Me.BajarLineaButton.Image = Nothing
		Me.BajarLineaButton.Location = New System.Drawing.Point(671, 424)
		Me.BajarLineaButton.Name = "TellaNoBotonBajarLinea"
		Me.BajarLineaButton.PressedAppearance = Appearance7
		Me.BajarLineaButton.Size = New System.Drawing.Size(42, 43)
		Me.BajarLineaButton.TabIndex = 3
		Me.BajarLineaButton.Text = Nothing
		Me.BajarLineaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.BajarLineaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
		'
		'SubirLineaButton
		'
		Me.SubirLineaButton.Appearance = Appearance8
		Me.SubirLineaButton.BackColor = System.Drawing.Color.Transparent
		Me.SubirLineaButton.ConHover = True
		Me.SubirLineaButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.SubirLineaButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
		Me.SubirLineaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SubirLineaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
		Me.SubirLineaButton.Image = Nothing
		Me.SubirLineaButton.Location = New System.Drawing.Point(671, 290)
		Me.SubirLineaButton.Name = "TellaNoBotonSubirLinea"
		Me.SubirLineaButton.PressedAppearance = Appearance8
		Me.SubirLineaButton.Size = New System.Drawing.Size(42, 43)
		Me.SubirLineaButton.TabIndex = 2
		Me.SubirLineaButton.Text = Nothing
		Me.SubirLineaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.SubirLineaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
		'
		'CodigoBarrasCompuesto_LineasTellaNoGrid
		'
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.ArribaAbajo = False
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.AsignarLayoutEdicion = False
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.AsignarLayoutLectura = False
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.BloquearEdicion = False
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DataSource = Me.LineasBindingSource
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
		UltraGridColumn1.Header.VisiblePosition = 0
		UltraGridColumn1.Hidden = True
		UltraGridColumn1.Width = 140
		UltraGridColumn2.Header.VisiblePosition = 1
		UltraGridColumn2.Hidden = True
		UltraGridColumn2.Width = 90
		UltraGridColumn3.Header.VisiblePosition = 2
		UltraGridColumn3.Width = 162
		UltraGridColumn4.Header.VisiblePosition = 3
		UltraGridColumn4.Hidden = True
		UltraGridColumn4.Width = 98
		UltraGridColumn5.Header.VisiblePosition = 4
		UltraGridColumn5.Width = 110
		UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
		Appearance9.BackColor = System.Drawing.Color.Lavender
		Appearance9.BackColor2 = System.Drawing.Color.SlateGray
		Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance9.ForeColor = System.Drawing.Color.Black
		Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
		Appearance14.BackColor = System.Drawing.Color.Lavender
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
		ValueList1.Key = "ListaTipos"
		ValueListItem3.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
		ValueListItem3.DisplayText = "Separador / Comentario"
		ValueListItem4.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
		ValueListItem4.DisplayText = "Campo Asociado"
		ValueList1.ValueListItems.Add(ValueListItem3)
		ValueList1.ValueListItems.Add(ValueListItem4)
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.DisplayLayout.ValueLists.AddRange(New Infragistics.Win.ValueList() {ValueList1})
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.Location = New System.Drawing.Point(8, 185)
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.Name = "CodigoBarrasCompuesto_LineasTellaNoGrid"
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.Size = New System.Drawing.Size(657, 352)
		Me.CodigoBarrasCompuesto_LineasTellaNoGrid.TabIndex = 1
		'
		'LineasBindingSource
		'
		Me.LineasBindingSource.DataMember = "FK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera"
		Me.LineasBindingSource.DataSource = Me.CabeceraBindingSource
		Me.LineasBindingSource.Sort = "Linea"
		'
		'CabeceraBindingSource
		'
		Me.CabeceraBindingSource.DataMember = "CodigoBarrasCompuesto_Cabecera"
		Me.CabeceraBindingSource.DataSource = Me.CodigoBarrasDataSet
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.White
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.EncriptarCheck)
		Me.Panel1.Controls.Add(Me.CodigoBuscar)
		Me.Panel1.Controls.Add(Me.CodigoLabel)
		Me.Panel1.Controls.Add(Me.DescripcionLabel)
		Me.Panel1.Controls.Add(Me.CodigoTellaNoEditorNumerico)
		Me.Panel1.Controls.Add(Me.DescripcionEditor)
		Me.Panel1.Location = New System.Drawing.Point(8, 6)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(705, 64)
		Me.Panel1.TabIndex = 0
		'
		'EncriptarCheck
		'
		Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
		Me.EncriptarCheck.Appearance = Appearance2
		Me.EncriptarCheck.BackColor = System.Drawing.Color.Transparent
		Me.EncriptarCheck.BitAsociado = 0
		Me.EncriptarCheck.BloquearEdicion = False
		Me.EncriptarCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.EncriptarCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CabeceraBindingSource, "Encriptar", True))
		Me.EncriptarCheck.Location = New System.Drawing.Point(229, 38)
		Me.EncriptarCheck.Name = "TellaNoEditorCheckEncriptar"
		Me.EncriptarCheck.Size = New System.Drawing.Size(96, 21)
		Me.EncriptarCheck.TabIndex = 5
		Me.EncriptarCheck.Text = "Encriptar"
		'
		'CodigoBuscar
		'
		Me.CodigoBuscar.CausesValidation = False
		Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
		Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
		Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
		Me.CodigoBuscar.Cfg04_WhereSQL = ""
		Me.CodigoBuscar.Cfg05_OrderBySQL = ""
		Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
		Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CodigoBuscar.Location = New System.Drawing.Point(163, 12)
		Me.CodigoBuscar.Name = "CodigoBuscar"
		Me.CodigoBuscar.Size = New System.Drawing.Size(39, 22)
		Me.CodigoBuscar.TabIndex = 4
		Me.CodigoBuscar.TabStop = False
		Me.CodigoBuscar.Text = " ..."
		Me.CodigoBuscar.UseVisualStyleBackColor = True
		'
		'CodigoLabel
		'
		Me.CodigoLabel.AutoSize = True
		Me.CodigoLabel.Location = New System.Drawing.Point(19, 16)
		Me.CodigoLabel.Name = "CodigoLabel"
		Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
		Me.CodigoLabel.TabIndex = 0
		Me.CodigoLabel.Text = "Código"
		'
		'DescripcionLabel
		'
		Me.DescripcionLabel.AutoSize = True
		Me.DescripcionLabel.Location = New System.Drawing.Point(226, 16)
		Me.DescripcionLabel.Name = "DescripcionLabel"
		Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
		Me.DescripcionLabel.TabIndex = 2
		Me.DescripcionLabel.Text = "Descripción"
		'
		'CodigoTellaNoEditorNumerico
		'
		Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Codigo", True))
		Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(76, 12)
		Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
		Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(79, 22)
		Me.CodigoTellaNoEditorNumerico.TabIndex = 1
		Me.CodigoTellaNoEditorNumerico.Value = Nothing
		'
		'DescripcionEditor
		'
		Me.DescripcionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Descripcion", True))
		Me.DescripcionEditor.Location = New System.Drawing.Point(307, 12)
		Me.DescripcionEditor.Name = "DescripcionTellaNoEditorTexto"
		Me.DescripcionEditor.Size = New System.Drawing.Size(385, 22)
		Me.DescripcionEditor.TabIndex = 3
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.White
		Me.Panel2.Controls.Add(Me.BorrarLineaButton)
		Me.Panel2.Controls.Add(Me.Panel1)
		Me.Panel2.Controls.Add(Me.PanelInsertar)
		Me.Panel2.Controls.Add(Me.CodigoBarrasCompuesto_LineasTellaNoGrid)
		Me.Panel2.Controls.Add(Me.BajarLineaButton)
		Me.Panel2.Controls.Add(Me.SubirLineaButton)
		Me.Panel2.Location = New System.Drawing.Point(6, 45)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(722, 545)
		Me.Panel2.TabIndex = 31
		'
		'FormCodigoBarrasCompuesto
		'
		Me.ClientSize = New System.Drawing.Size(735, 599)
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "FormCodigoBarrasCompuesto"
		Me.PanelPpal.ResumeLayout(False)
		Me.PanelInsertar.ResumeLayout(False)
		Me.PanelInsertar.PerformLayout()
		CType(Me.CamposComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CamposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CodigoBarrasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextoEditor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TipoCampoOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CodigoBarrasCompuesto_LineasTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DescripcionEditor, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents LineasBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents CabeceraBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents CodigoBarrasDataSet As CapaDatos.DsCodigoBarrasCompuesto
	Friend WithEvents DescripcionEditor As CapaUtil.TellaNoEditorTexto
	Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents BajarLineaButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents SubirLineaButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents PanelInsertar As System.Windows.Forms.Panel
	Friend WithEvents TipoCampoOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
	Friend WithEvents AnyadirButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents TextoEditor As CapaUtil.TellaNoEditorTexto
	Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
	Friend WithEvents BorrarLineaButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents CamposComboEditor As CapaUtil.TellaNoEditorCombo
	Friend WithEvents CamposBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
	Friend WithEvents CodigoLabel As System.Windows.Forms.Label
	Friend WithEvents EncriptarCheck As CapaUtil.TellaNoEditorCheck
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CodigoBarrasCompuesto_LineasTellaNoGrid As CapaUtil.TellaNoGrid
End Class
