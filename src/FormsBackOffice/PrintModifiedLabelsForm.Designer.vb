<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintModifiedLabelsForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
    Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
    Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
    Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
    Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
    Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
    Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
    Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
    Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
    Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
    Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
    Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
    Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
    Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
    Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
    Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.GroupBox4 = New System.Windows.Forms.GroupBox()
    Me.WarehouseAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
    Me.UnitCountOption = New CapaUtil.TellaNoEditorOption()
    Me.WarehouseNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.WarehouseCaption = New System.Windows.Forms.Label()
    Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
    Me.UnmarkButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.ModificationTypeGroup = New System.Windows.Forms.GroupBox()
    Me.GeneralDataCheckBox = New System.Windows.Forms.CheckBox()
    Me.ModificationTypeOption = New CapaUtil.TellaNoEditorOption()
    Me.SubfamilyFinalPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.SubfamilyStartPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.FamilyFinalPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.FamilyStartPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.SubfamilyFinalNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.SubfamilyStartNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.FamilyFinalNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.FamilyStartNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.SubfamilyFinalLabel = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.FamilyFinalLabel = New System.Windows.Forms.Label()
    Me.FamilyStartLabel = New System.Windows.Forms.Label()
    Me.DeptFinalPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.DeptStartPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.DeptFinalNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.DeptStartNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.ArticleFinalPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.ArticleStartPicker = New CapaUtil.TellaNoBotonBuscador()
    Me.ArticleFinalNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.ArticleStartNumeric = New CapaUtil.TellaNoEditorNumerico()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.ArticleTypeOption = New CapaUtil.TellaNoEditorOption()
    Me.GroupBox5 = New System.Windows.Forms.GroupBox()
    Me.LabelSortOption = New CapaUtil.TellaNoEditorOption()
    Me.GroupBox6 = New System.Windows.Forms.GroupBox()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.LabelDesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LabelDesignDataSet = New Etiquetas.DsDisenyoEtiqueta()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.PanelPpal.SuspendLayout()
    Me.GroupBox4.SuspendLayout()
    CType(Me.UnitCountOption, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.WarehouseNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    Me.ModificationTypeGroup.SuspendLayout()
    CType(Me.ModificationTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubfamilyFinalNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubfamilyStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FamilyFinalNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FamilyStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DeptFinalNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DeptStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticleFinalNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticleStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox5.SuspendLayout()
    CType(Me.LabelSortOption, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox6.SuspendLayout()
    CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.Panel2)
    Me.PanelPpal.Size = New System.Drawing.Size(995, 491)
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.WarehouseAssociatedLabel)
    Me.GroupBox4.Controls.Add(Me.UnitCountOption)
    Me.GroupBox4.Controls.Add(Me.WarehouseNumeric)
    Me.GroupBox4.Controls.Add(Me.WarehouseCaption)
    Me.GroupBox4.Controls.Add(Me.AlmaBuscar)
    Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox4.Location = New System.Drawing.Point(5, 391)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(446, 80)
    Me.GroupBox4.TabIndex = 94
    Me.GroupBox4.TabStop = False
    '
    'WarehouseAssociatedLabel
    '
    Me.WarehouseAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.WarehouseAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.WarehouseAssociatedLabel.Cfg01_ControlEnlace = Nothing
    Me.WarehouseAssociatedLabel.cfg02_TablaLectura = Nothing
    Me.WarehouseAssociatedLabel.cfg03_ColumnaLectura = Nothing
    Me.WarehouseAssociatedLabel.cfg04_ColumnaMostrar = Nothing
    Me.WarehouseAssociatedLabel.Location = New System.Drawing.Point(199, 47)
    Me.WarehouseAssociatedLabel.Name = "CAAlma"
    Me.WarehouseAssociatedLabel.Size = New System.Drawing.Size(237, 22)
    Me.WarehouseAssociatedLabel.TabIndex = 424
    Me.WarehouseAssociatedLabel.UseMnemonic = False
    '
    'UnitCountOption
    '
    Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
    Me.UnitCountOption.Appearance = Appearance13
    Me.UnitCountOption.BackColor = System.Drawing.Color.Transparent
    Me.UnitCountOption.BloquearEdicion = False
    Me.UnitCountOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.UnitCountOption.CheckedIndex = 0
    Me.UnitCountOption.ItemAppearance = Appearance14
    ValueListItem1.DataValue = 1
    ValueListItem1.DisplayText = "Una Unidad"
    ValueListItem2.DataValue = 2
    ValueListItem2.DisplayText = "Unidades Existentes"
    Me.UnitCountOption.Items.Add(ValueListItem1)
    Me.UnitCountOption.Items.Add(ValueListItem2)
    Me.UnitCountOption.ItemSpacingVertical = 10
    Me.UnitCountOption.Location = New System.Drawing.Point(19, 14)
    Me.UnitCountOption.Name = "TellaNoEditorOption2"
    Me.UnitCountOption.Size = New System.Drawing.Size(329, 30)
    Me.UnitCountOption.TabIndex = 0
    Me.UnitCountOption.Text = "Una Unidad"
    '
    'WarehouseNumeric
    '
    Me.WarehouseNumeric.Location = New System.Drawing.Point(58, 47)
    Me.WarehouseNumeric.Name = "Alma"
    Me.WarehouseNumeric.Size = New System.Drawing.Size(87, 22)
    Me.WarehouseNumeric.TabIndex = 421
    Me.WarehouseNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'WarehouseCaption
    '
    Me.WarehouseCaption.AutoSize = True
    Me.WarehouseCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.WarehouseCaption.Location = New System.Drawing.Point(10, 51)
    Me.WarehouseCaption.Name = "Label10"
    Me.WarehouseCaption.Size = New System.Drawing.Size(32, 15)
    Me.WarehouseCaption.TabIndex = 422
    Me.WarehouseCaption.Text = "Alm."
    '
    'AlmaBuscar
    '
    Me.AlmaBuscar.CausesValidation = False
    Me.AlmaBuscar.Cfg01_ControlEnlace = Nothing
    Me.AlmaBuscar.Cfg02_TablaSQL = Nothing
    Me.AlmaBuscar.Cfg03_ColumnasSQL = "*"
    Me.AlmaBuscar.Cfg04_WhereSQL = ""
    Me.AlmaBuscar.Cfg05_OrderBySQL = ""
    Me.AlmaBuscar.Cfg06_Enlazado_A_Clave = False
    Me.AlmaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AlmaBuscar.Location = New System.Drawing.Point(150, 47)
    Me.AlmaBuscar.Name = "AlmaBuscar"
    Me.AlmaBuscar.Size = New System.Drawing.Size(47, 22)
    Me.AlmaBuscar.TabIndex = 423
    Me.AlmaBuscar.TabStop = False
    Me.AlmaBuscar.Text = "..."
    Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.AlmaBuscar.UseVisualStyleBackColor = True
    '
    'UnmarkButton
    '
    Me.UnmarkButton.Appearance = Appearance1
    Me.UnmarkButton.BackColor = System.Drawing.Color.Transparent
    Me.UnmarkButton.ConHover = True
    Me.UnmarkButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.UnmarkButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UnmarkButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
    Me.UnmarkButton.Image = Nothing
    Me.UnmarkButton.Location = New System.Drawing.Point(14, 66)
    Me.UnmarkButton.Name = "TellaNoDesmarcar"
    Me.UnmarkButton.PressedAppearance = Appearance1
    Me.UnmarkButton.Size = New System.Drawing.Size(179, 46)
    Me.UnmarkButton.TabIndex = 6
    Me.UnmarkButton.Text = "DESMARCAR MODIFICADOS"
    Me.UnmarkButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.UnmarkButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
    '
    'HelpButton
    '
    Me.HelpButton.Appearance = Appearance2
    Me.HelpButton.BackColor = System.Drawing.Color.Transparent
    Me.HelpButton.ConHover = True
    Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
    Me.HelpButton.Image = Nothing
    Me.HelpButton.Location = New System.Drawing.Point(14, 119)
    Me.HelpButton.Name = "btnAyuda"
    Me.HelpButton.PressedAppearance = Appearance2
    Me.HelpButton.Size = New System.Drawing.Size(179, 46)
    Me.HelpButton.TabIndex = 5
    Me.HelpButton.Text = "AYUDA"
    Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
    '
    'ExitButton
    '
    Me.ExitButton.Appearance = Appearance3
    Me.ExitButton.BackColor = System.Drawing.Color.Transparent
    Me.ExitButton.ConHover = True
    Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
    Me.ExitButton.Image = Nothing
    Me.ExitButton.Location = New System.Drawing.Point(14, 171)
    Me.ExitButton.Name = "btnSalir"
    Me.ExitButton.PressedAppearance = Appearance3
    Me.ExitButton.Size = New System.Drawing.Size(179, 46)
    Me.ExitButton.TabIndex = 4
    Me.ExitButton.Text = "SALIR"
    Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
    '
    'PrintButton
    '
    Me.PrintButton.Appearance = Appearance4
    Me.PrintButton.BackColor = System.Drawing.Color.Transparent
    Me.PrintButton.ConHover = True
    Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
    Me.PrintButton.Image = Nothing
    Me.PrintButton.Location = New System.Drawing.Point(14, 15)
    Me.PrintButton.Name = "btnAceptar"
    Me.PrintButton.PressedAppearance = Appearance4
    Me.PrintButton.Size = New System.Drawing.Size(179, 46)
    Me.PrintButton.TabIndex = 3
    Me.PrintButton.Text = "EMITIR ETIQUETAS"
    Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.ModificationTypeGroup)
    Me.GroupBox2.Controls.Add(Me.SubfamilyFinalPicker)
    Me.GroupBox2.Controls.Add(Me.SubfamilyStartPicker)
    Me.GroupBox2.Controls.Add(Me.FamilyFinalPicker)
    Me.GroupBox2.Controls.Add(Me.FamilyStartPicker)
    Me.GroupBox2.Controls.Add(Me.SubfamilyFinalNumeric)
    Me.GroupBox2.Controls.Add(Me.SubfamilyStartNumeric)
    Me.GroupBox2.Controls.Add(Me.FamilyFinalNumeric)
    Me.GroupBox2.Controls.Add(Me.FamilyStartNumeric)
    Me.GroupBox2.Controls.Add(Me.SubfamilyFinalLabel)
    Me.GroupBox2.Controls.Add(Me.Label8)
    Me.GroupBox2.Controls.Add(Me.FamilyFinalLabel)
    Me.GroupBox2.Controls.Add(Me.FamilyStartLabel)
    Me.GroupBox2.Controls.Add(Me.DeptFinalPicker)
    Me.GroupBox2.Controls.Add(Me.DeptStartPicker)
    Me.GroupBox2.Controls.Add(Me.DeptFinalNumeric)
    Me.GroupBox2.Controls.Add(Me.DeptStartNumeric)
    Me.GroupBox2.Controls.Add(Me.ArticleFinalPicker)
    Me.GroupBox2.Controls.Add(Me.ArticleStartPicker)
    Me.GroupBox2.Controls.Add(Me.ArticleFinalNumeric)
    Me.GroupBox2.Controls.Add(Me.ArticleStartNumeric)
    Me.GroupBox2.Controls.Add(Me.Label5)
    Me.GroupBox2.Controls.Add(Me.Label4)
    Me.GroupBox2.Controls.Add(Me.Label3)
    Me.GroupBox2.Controls.Add(Me.Label2)
    Me.GroupBox2.Location = New System.Drawing.Point(5, 6)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(968, 231)
    Me.GroupBox2.TabIndex = 90
    Me.GroupBox2.TabStop = False
    '
    'ModificationTypeGroup
    '
    Me.ModificationTypeGroup.Controls.Add(Me.GeneralDataCheckBox)
    Me.ModificationTypeGroup.Controls.Add(Me.ModificationTypeOption)
    Me.ModificationTypeGroup.Location = New System.Drawing.Point(769, 19)
    Me.ModificationTypeGroup.Name = "GroupBox7"
    Me.ModificationTypeGroup.Size = New System.Drawing.Size(190, 204)
    Me.ModificationTypeGroup.TabIndex = 417
    Me.ModificationTypeGroup.TabStop = False
    Me.ModificationTypeGroup.Text = "Tipo de Modificación"
    '
    'GeneralDataCheckBox
    '
    Me.GeneralDataCheckBox.AutoSize = True
    Me.GeneralDataCheckBox.Checked = True
    Me.GeneralDataCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
    Me.GeneralDataCheckBox.Location = New System.Drawing.Point(22, 37)
    Me.GeneralDataCheckBox.Name = "CheckBoxDatosGenerales"
    Me.GeneralDataCheckBox.Size = New System.Drawing.Size(131, 20)
    Me.GeneralDataCheckBox.TabIndex = 418
    Me.GeneralDataCheckBox.Text = "Datos Generales"
    Me.GeneralDataCheckBox.UseVisualStyleBackColor = True
    '
    'ModificationTypeOption
    '
    Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
    Me.ModificationTypeOption.Appearance = Appearance5
    Me.ModificationTypeOption.BackColor = System.Drawing.Color.Transparent
    Me.ModificationTypeOption.BloquearEdicion = False
    Me.ModificationTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.ModificationTypeOption.CheckedIndex = 0
    Me.ModificationTypeOption.ItemAppearance = Appearance6
    Me.ModificationTypeOption.ItemOrigin = New System.Drawing.Point(5, 0)
    ValueListItem3.DataValue = 1
    ValueListItem3.DisplayText = "Precio 1"
    ValueListItem4.DataValue = 2
    ValueListItem4.DisplayText = "Precio 2"
    ValueListItem5.DataValue = 3
    ValueListItem5.DisplayText = "Precio 3"
    ValueListItem6.DataValue = 4
    ValueListItem6.DisplayText = "Precio 4"
    ValueListItem7.DataValue = 5
    ValueListItem7.DisplayText = "Precio 5"
    Me.ModificationTypeOption.Items.Add(ValueListItem3)
    Me.ModificationTypeOption.Items.Add(ValueListItem4)
    Me.ModificationTypeOption.Items.Add(ValueListItem5)
    Me.ModificationTypeOption.Items.Add(ValueListItem6)
    Me.ModificationTypeOption.Items.Add(ValueListItem7)
    Me.ModificationTypeOption.ItemSpacingVertical = 8
    Me.ModificationTypeOption.Location = New System.Drawing.Point(22, 63)
    Me.ModificationTypeOption.Name = "TellaNoEditorOptionTipoModificado"
    Me.ModificationTypeOption.Size = New System.Drawing.Size(153, 133)
    Me.ModificationTypeOption.TabIndex = 1
    Me.ModificationTypeOption.Text = "Precio 1"
    '
    'SubfamilyFinalPicker
    '
    Me.SubfamilyFinalPicker.CausesValidation = False
    Me.SubfamilyFinalPicker.Cfg01_ControlEnlace = Nothing
    Me.SubfamilyFinalPicker.Cfg02_TablaSQL = Nothing
    Me.SubfamilyFinalPicker.Cfg03_ColumnasSQL = "*"
    Me.SubfamilyFinalPicker.Cfg04_WhereSQL = ""
    Me.SubfamilyFinalPicker.Cfg05_OrderBySQL = ""
    Me.SubfamilyFinalPicker.Cfg06_Enlazado_A_Clave = False
    Me.SubfamilyFinalPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilyFinalPicker.Location = New System.Drawing.Point(697, 160)
    Me.SubfamilyFinalPicker.Name = "SubfamFinBuscar"
    Me.SubfamilyFinalPicker.Size = New System.Drawing.Size(40, 25)
    Me.SubfamilyFinalPicker.TabIndex = 416
    Me.SubfamilyFinalPicker.TabStop = False
    Me.SubfamilyFinalPicker.Text = "..."
    Me.SubfamilyFinalPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.SubfamilyFinalPicker.UseVisualStyleBackColor = True
    '
    'SubfamilyStartPicker
    '
    Me.SubfamilyStartPicker.CausesValidation = False
    Me.SubfamilyStartPicker.Cfg01_ControlEnlace = Nothing
    Me.SubfamilyStartPicker.Cfg02_TablaSQL = Nothing
    Me.SubfamilyStartPicker.Cfg03_ColumnasSQL = "*"
    Me.SubfamilyStartPicker.Cfg04_WhereSQL = ""
    Me.SubfamilyStartPicker.Cfg05_OrderBySQL = ""
    Me.SubfamilyStartPicker.Cfg06_Enlazado_A_Clave = False
    Me.SubfamilyStartPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilyStartPicker.Location = New System.Drawing.Point(698, 118)
    Me.SubfamilyStartPicker.Name = "SubfamIniBuscar"
    Me.SubfamilyStartPicker.Size = New System.Drawing.Size(40, 25)
    Me.SubfamilyStartPicker.TabIndex = 415
    Me.SubfamilyStartPicker.TabStop = False
    Me.SubfamilyStartPicker.Text = "..."
    Me.SubfamilyStartPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.SubfamilyStartPicker.UseVisualStyleBackColor = True
    '
    'FamilyFinalPicker
    '
    Me.FamilyFinalPicker.CausesValidation = False
    Me.FamilyFinalPicker.Cfg01_ControlEnlace = Nothing
    Me.FamilyFinalPicker.Cfg02_TablaSQL = Nothing
    Me.FamilyFinalPicker.Cfg03_ColumnasSQL = "*"
    Me.FamilyFinalPicker.Cfg04_WhereSQL = ""
    Me.FamilyFinalPicker.Cfg05_OrderBySQL = ""
    Me.FamilyFinalPicker.Cfg06_Enlazado_A_Clave = False
    Me.FamilyFinalPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyFinalPicker.Location = New System.Drawing.Point(698, 81)
    Me.FamilyFinalPicker.Name = "FamFinBuscar"
    Me.FamilyFinalPicker.Size = New System.Drawing.Size(40, 25)
    Me.FamilyFinalPicker.TabIndex = 414
    Me.FamilyFinalPicker.TabStop = False
    Me.FamilyFinalPicker.Text = "..."
    Me.FamilyFinalPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FamilyFinalPicker.UseVisualStyleBackColor = True
    '
    'FamilyStartPicker
    '
    Me.FamilyStartPicker.CausesValidation = False
    Me.FamilyStartPicker.Cfg01_ControlEnlace = Nothing
    Me.FamilyStartPicker.Cfg02_TablaSQL = Nothing
    Me.FamilyStartPicker.Cfg03_ColumnasSQL = "*"
    Me.FamilyStartPicker.Cfg04_WhereSQL = ""
    Me.FamilyStartPicker.Cfg05_OrderBySQL = ""
    Me.FamilyStartPicker.Cfg06_Enlazado_A_Clave = False
    Me.FamilyStartPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyStartPicker.Location = New System.Drawing.Point(697, 48)
    Me.FamilyStartPicker.Name = "FamIniBuscar"
    Me.FamilyStartPicker.Size = New System.Drawing.Size(40, 25)
    Me.FamilyStartPicker.TabIndex = 413
    Me.FamilyStartPicker.TabStop = False
    Me.FamilyStartPicker.Text = "..."
    Me.FamilyStartPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FamilyStartPicker.UseVisualStyleBackColor = True
    '
    'SubfamilyFinalNumeric
    '
    Me.SubfamilyFinalNumeric.Location = New System.Drawing.Point(613, 160)
    Me.SubfamilyFinalNumeric.Name = "SubfamFin"
    Me.SubfamilyFinalNumeric.Size = New System.Drawing.Size(78, 24)
    Me.SubfamilyFinalNumeric.TabIndex = 412
    Me.SubfamilyFinalNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'SubfamilyStartNumeric
    '
    Me.SubfamilyStartNumeric.Location = New System.Drawing.Point(613, 118)
    Me.SubfamilyStartNumeric.Name = "SubfamIni"
    Me.SubfamilyStartNumeric.Size = New System.Drawing.Size(78, 24)
    Me.SubfamilyStartNumeric.TabIndex = 411
    Me.SubfamilyStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'FamilyFinalNumeric
    '
    Me.FamilyFinalNumeric.Location = New System.Drawing.Point(613, 81)
    Me.FamilyFinalNumeric.Name = "FamFin"
    Me.FamilyFinalNumeric.Size = New System.Drawing.Size(78, 24)
    Me.FamilyFinalNumeric.TabIndex = 410
    Me.FamilyFinalNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'FamilyStartNumeric
    '
    Me.FamilyStartNumeric.Location = New System.Drawing.Point(613, 48)
    Me.FamilyStartNumeric.Name = "FamIni"
    Me.FamilyStartNumeric.Size = New System.Drawing.Size(78, 24)
    Me.FamilyStartNumeric.TabIndex = 409
    Me.FamilyStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'SubfamilyFinalLabel
    '
    Me.SubfamilyFinalLabel.AutoSize = True
    Me.SubfamilyFinalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilyFinalLabel.Location = New System.Drawing.Point(465, 165)
    Me.SubfamilyFinalLabel.Name = "Label9"
    Me.SubfamilyFinalLabel.Size = New System.Drawing.Size(96, 15)
    Me.SubfamilyFinalLabel.TabIndex = 408
    Me.SubfamilyFinalLabel.Text = "Subfamilia Final"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(465, 123)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(103, 15)
    Me.Label8.TabIndex = 407
    Me.Label8.Text = "Subfamilia Inicial"
    '
    'FamilyFinalLabel
    '
    Me.FamilyFinalLabel.AutoSize = True
    Me.FamilyFinalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyFinalLabel.Location = New System.Drawing.Point(465, 86)
    Me.FamilyFinalLabel.Name = "Label7"
    Me.FamilyFinalLabel.Size = New System.Drawing.Size(76, 15)
    Me.FamilyFinalLabel.TabIndex = 406
    Me.FamilyFinalLabel.Text = "Familia Final"
    '
    'FamilyStartLabel
    '
    Me.FamilyStartLabel.AutoSize = True
    Me.FamilyStartLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyStartLabel.Location = New System.Drawing.Point(465, 53)
    Me.FamilyStartLabel.Name = "Label6"
    Me.FamilyStartLabel.Size = New System.Drawing.Size(83, 15)
    Me.FamilyStartLabel.TabIndex = 405
    Me.FamilyStartLabel.Text = "Familia Inicial"
    '
    'DeptFinalPicker
    '
    Me.DeptFinalPicker.CausesValidation = False
    Me.DeptFinalPicker.Cfg01_ControlEnlace = Nothing
    Me.DeptFinalPicker.Cfg02_TablaSQL = Nothing
    Me.DeptFinalPicker.Cfg03_ColumnasSQL = "*"
    Me.DeptFinalPicker.Cfg04_WhereSQL = ""
    Me.DeptFinalPicker.Cfg05_OrderBySQL = ""
    Me.DeptFinalPicker.Cfg06_Enlazado_A_Clave = False
    Me.DeptFinalPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DeptFinalPicker.Location = New System.Drawing.Point(266, 160)
    Me.DeptFinalPicker.Name = "DeptoFinBuscar"
    Me.DeptFinalPicker.Size = New System.Drawing.Size(40, 25)
    Me.DeptFinalPicker.TabIndex = 404
    Me.DeptFinalPicker.TabStop = False
    Me.DeptFinalPicker.Text = "..."
    Me.DeptFinalPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.DeptFinalPicker.UseVisualStyleBackColor = True
    '
    'DeptStartPicker
    '
    Me.DeptStartPicker.CausesValidation = False
    Me.DeptStartPicker.Cfg01_ControlEnlace = Nothing
    Me.DeptStartPicker.Cfg02_TablaSQL = Nothing
    Me.DeptStartPicker.Cfg03_ColumnasSQL = "*"
    Me.DeptStartPicker.Cfg04_WhereSQL = ""
    Me.DeptStartPicker.Cfg05_OrderBySQL = ""
    Me.DeptStartPicker.Cfg06_Enlazado_A_Clave = False
    Me.DeptStartPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DeptStartPicker.Location = New System.Drawing.Point(266, 118)
    Me.DeptStartPicker.Name = "DeptoIniBuscar"
    Me.DeptStartPicker.Size = New System.Drawing.Size(40, 25)
    Me.DeptStartPicker.TabIndex = 403
    Me.DeptStartPicker.TabStop = False
    Me.DeptStartPicker.Text = "..."
    Me.DeptStartPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.DeptStartPicker.UseVisualStyleBackColor = True
    '
    'DeptFinalNumeric
    '
    Me.DeptFinalNumeric.Location = New System.Drawing.Point(176, 160)
    Me.DeptFinalNumeric.Name = "DeptoFin"
    Me.DeptFinalNumeric.Size = New System.Drawing.Size(78, 24)
    Me.DeptFinalNumeric.TabIndex = 402
    Me.DeptFinalNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'DeptStartNumeric
    '
    Me.DeptStartNumeric.Location = New System.Drawing.Point(176, 118)
    Me.DeptStartNumeric.Name = "DeptoIni"
    Me.DeptStartNumeric.Size = New System.Drawing.Size(78, 24)
    Me.DeptStartNumeric.TabIndex = 401
    Me.DeptStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'ArticleFinalPicker
    '
    Me.ArticleFinalPicker.CausesValidation = False
    Me.ArticleFinalPicker.Cfg01_ControlEnlace = Nothing
    Me.ArticleFinalPicker.Cfg02_TablaSQL = Nothing
    Me.ArticleFinalPicker.Cfg03_ColumnasSQL = "*"
    Me.ArticleFinalPicker.Cfg04_WhereSQL = ""
    Me.ArticleFinalPicker.Cfg05_OrderBySQL = ""
    Me.ArticleFinalPicker.Cfg06_Enlazado_A_Clave = False
    Me.ArticleFinalPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticleFinalPicker.Location = New System.Drawing.Point(393, 81)
    Me.ArticleFinalPicker.Name = "ArtFinBuscar"
    Me.ArticleFinalPicker.Size = New System.Drawing.Size(40, 25)
    Me.ArticleFinalPicker.TabIndex = 400
    Me.ArticleFinalPicker.TabStop = False
    Me.ArticleFinalPicker.Text = "..."
    Me.ArticleFinalPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticleFinalPicker.UseVisualStyleBackColor = True
    '
    'ArticleStartPicker
    '
    Me.ArticleStartPicker.CausesValidation = False
    Me.ArticleStartPicker.Cfg01_ControlEnlace = Nothing
    Me.ArticleStartPicker.Cfg02_TablaSQL = Nothing
    Me.ArticleStartPicker.Cfg03_ColumnasSQL = "*"
    Me.ArticleStartPicker.Cfg04_WhereSQL = ""
    Me.ArticleStartPicker.Cfg05_OrderBySQL = ""
    Me.ArticleStartPicker.Cfg06_Enlazado_A_Clave = False
    Me.ArticleStartPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticleStartPicker.Location = New System.Drawing.Point(393, 48)
    Me.ArticleStartPicker.Name = "ArtIniBuscar"
    Me.ArticleStartPicker.Size = New System.Drawing.Size(40, 25)
    Me.ArticleStartPicker.TabIndex = 398
    Me.ArticleStartPicker.TabStop = False
    Me.ArticleStartPicker.Text = "..."
    Me.ArticleStartPicker.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticleStartPicker.UseVisualStyleBackColor = True
    '
    'ArticleFinalNumeric
    '
    Me.ArticleFinalNumeric.Location = New System.Drawing.Point(176, 81)
    Me.ArticleFinalNumeric.Name = "ArtFin"
    Me.ArticleFinalNumeric.Size = New System.Drawing.Size(209, 24)
    Me.ArticleFinalNumeric.TabIndex = 5
    Me.ArticleFinalNumeric.Value = Nothing
    '
    'ArticleStartNumeric
    '
    Me.ArticleStartNumeric.Location = New System.Drawing.Point(176, 48)
    Me.ArticleStartNumeric.Name = "ArtIni"
    Me.ArticleStartNumeric.Size = New System.Drawing.Size(209, 24)
    Me.ArticleStartNumeric.TabIndex = 4
    Me.ArticleStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(16, 165)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(117, 15)
    Me.Label5.TabIndex = 3
    Me.Label5.Text = "Departamento Final"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(16, 123)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(124, 15)
    Me.Label4.TabIndex = 2
    Me.Label4.Text = "Departamento Inicial"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(16, 86)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(80, 15)
    Me.Label3.TabIndex = 1
    Me.Label3.Text = "Artículo Final"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(16, 53)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(87, 15)
    Me.Label2.TabIndex = 0
    Me.Label2.Text = "Artículo Inicial"
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.ArticleTypeOption)
    Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.Location = New System.Drawing.Point(5, 333)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(446, 58)
    Me.GroupBox1.TabIndex = 91
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "OPCIONES"
    '
    'ArticleTypeOption
    '
    Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
    Me.ArticleTypeOption.Appearance = Appearance15
    Me.ArticleTypeOption.BackColor = System.Drawing.Color.Transparent
    Me.ArticleTypeOption.BloquearEdicion = False
    Me.ArticleTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.ArticleTypeOption.CheckedIndex = 0
    Me.ArticleTypeOption.ItemAppearance = Appearance16
    ValueListItem8.DataValue = 1
    ValueListItem8.DisplayText = "Artículos de Venta"
    ValueListItem9.DataValue = 2
    ValueListItem9.DisplayText = "Todos"
    Me.ArticleTypeOption.Items.Add(ValueListItem8)
    Me.ArticleTypeOption.Items.Add(ValueListItem9)
    Me.ArticleTypeOption.ItemSpacingVertical = 10
    Me.ArticleTypeOption.Location = New System.Drawing.Point(14, 18)
    Me.ArticleTypeOption.Name = "TellaNoEditorOption1"
    Me.ArticleTypeOption.Size = New System.Drawing.Size(401, 32)
    Me.ArticleTypeOption.TabIndex = 0
    Me.ArticleTypeOption.Text = "Artículos de Venta"
    '
    'GroupBox5
    '
    Me.GroupBox5.Controls.Add(Me.LabelSortOption)
    Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox5.Location = New System.Drawing.Point(459, 333)
    Me.GroupBox5.Name = "GroupBox5"
    Me.GroupBox5.Size = New System.Drawing.Size(300, 137)
    Me.GroupBox5.TabIndex = 95
    Me.GroupBox5.TabStop = False
    Me.GroupBox5.Text = "ORDENACIÓN DE LAS ETIQUETAS"
    '
    'LabelSortOption
    '
    Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
    Me.LabelSortOption.Appearance = Appearance17
    Me.LabelSortOption.BackColor = System.Drawing.Color.Transparent
    Me.LabelSortOption.BloquearEdicion = False
    Me.LabelSortOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.LabelSortOption.CheckedIndex = 0
    Me.LabelSortOption.ItemAppearance = Appearance7
    ValueListItem10.DataValue = 1
    ValueListItem10.DisplayText = "Por Artículo"
    ValueListItem11.DataValue = 2
    ValueListItem11.DisplayText = "Por Departamento de Venta"
    ValueListItem12.DataValue = 3
    ValueListItem12.DisplayText = "Por Familia"
    Me.LabelSortOption.Items.Add(ValueListItem10)
    Me.LabelSortOption.Items.Add(ValueListItem11)
    Me.LabelSortOption.Items.Add(ValueListItem12)
    Me.LabelSortOption.ItemSpacingVertical = 10
    Me.LabelSortOption.Location = New System.Drawing.Point(18, 31)
    Me.LabelSortOption.Name = "TellaNoEditorOption3"
    Me.LabelSortOption.Size = New System.Drawing.Size(249, 94)
    Me.LabelSortOption.TabIndex = 0
    Me.LabelSortOption.Text = "Por Artículo"
    '
    'GroupBox6
    '
    Me.GroupBox6.Controls.Add(Me.Label11)
    Me.GroupBox6.Controls.Add(Me.LabelDesignCombo)
    Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox6.Location = New System.Drawing.Point(5, 244)
    Me.GroupBox6.Name = "GroupBox6"
    Me.GroupBox6.Size = New System.Drawing.Size(754, 69)
    Me.GroupBox6.TabIndex = 103
    Me.GroupBox6.TabStop = False
    Me.GroupBox6.Text = "ETIQUETA"
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.Location = New System.Drawing.Point(175, 31)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(46, 15)
    Me.Label11.TabIndex = 104
    Me.Label11.Text = "Diseño"
    '
    'LabelDesignCombo
    '
    Me.LabelDesignCombo.AutoEdit = False
    Me.LabelDesignCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
    Me.LabelDesignCombo.DataSource = Me.LabelBindingSource
    Appearance18.BackColor = System.Drawing.SystemColors.Window
    Appearance18.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.LabelDesignCombo.DisplayLayout.Appearance = Appearance18
    UltraGridColumn1.Header.VisiblePosition = 0
    UltraGridColumn2.Header.Caption = "Descripción"
    UltraGridColumn2.Header.VisiblePosition = 1
    UltraGridColumn3.Header.VisiblePosition = 2
    UltraGridColumn3.Hidden = True
    UltraGridColumn4.Header.VisiblePosition = 3
    UltraGridColumn4.Hidden = True
    UltraGridColumn5.Header.VisiblePosition = 4
    UltraGridColumn5.Hidden = True
    UltraGridColumn6.Header.VisiblePosition = 5
    UltraGridColumn6.Hidden = True
    UltraGridColumn7.Header.VisiblePosition = 6
    UltraGridColumn7.Hidden = True
    UltraGridColumn8.Header.Caption = "Altura Etiqueta"
    UltraGridColumn8.Header.VisiblePosition = 7
    UltraGridColumn9.Header.Caption = "Anchura Etiqueta"
    UltraGridColumn9.Header.VisiblePosition = 8
    UltraGridColumn10.Header.VisiblePosition = 9
    UltraGridColumn10.Hidden = True
    UltraGridColumn11.Header.VisiblePosition = 10
    UltraGridColumn11.Hidden = True
    UltraGridColumn12.Header.VisiblePosition = 11
    UltraGridColumn12.Hidden = True
    UltraGridColumn13.Header.VisiblePosition = 12
    UltraGridColumn13.Hidden = True
    UltraGridColumn14.Header.Caption = "Papel Altura"
    UltraGridColumn14.Header.VisiblePosition = 13
    UltraGridColumn15.Header.Caption = "Papel Anchura"
    UltraGridColumn15.Header.VisiblePosition = 14
    UltraGridColumn16.Header.VisiblePosition = 15
    UltraGridColumn16.Hidden = True
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
    Me.LabelDesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.LabelDesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.LabelDesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance8.BorderColor = System.Drawing.SystemColors.Window
    Me.LabelDesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance8
    Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
    Me.LabelDesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
    Me.LabelDesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance10.BackColor2 = System.Drawing.SystemColors.Control
    Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
    Me.LabelDesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
    Me.LabelDesignCombo.DisplayLayout.MaxColScrollRegions = 1
    Me.LabelDesignCombo.DisplayLayout.MaxRowScrollRegions = 1
    Appearance11.BackColor = System.Drawing.SystemColors.Window
    Appearance11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LabelDesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance11
    Appearance12.BackColor = System.Drawing.SystemColors.Highlight
    Appearance12.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.LabelDesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance12
    Me.LabelDesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
    Me.LabelDesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.LabelDesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance19.BackColor = System.Drawing.SystemColors.Window
    Me.LabelDesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance19
    Appearance20.BorderColor = System.Drawing.Color.Silver
    Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.LabelDesignCombo.DisplayLayout.Override.CellAppearance = Appearance20
    Me.LabelDesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    Me.LabelDesignCombo.DisplayLayout.Override.CellPadding = 0
    Me.LabelDesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
    Appearance21.BackColor = System.Drawing.SystemColors.Control
    Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance21.BorderColor = System.Drawing.SystemColors.Window
    Me.LabelDesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance21
    Appearance22.TextHAlign = Infragistics.Win.HAlign.Left
    Me.LabelDesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance22
    Me.LabelDesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.LabelDesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance23.BackColor = System.Drawing.SystemColors.Window
    Appearance23.BorderColor = System.Drawing.Color.Silver
    Me.LabelDesignCombo.DisplayLayout.Override.RowAppearance = Appearance23
    Me.LabelDesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
    Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
    Me.LabelDesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
    Me.LabelDesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.LabelDesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.LabelDesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
    Me.LabelDesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    Me.LabelDesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.LabelDesignCombo.DisplayMember = "Descripcion"
    Me.LabelDesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    Me.LabelDesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelDesignCombo.Location = New System.Drawing.Point(237, 27)
    Me.LabelDesignCombo.Name = "UltraCombo1"
    Me.LabelDesignCombo.Size = New System.Drawing.Size(327, 22)
    Me.LabelDesignCombo.TabIndex = 103
    Me.LabelDesignCombo.ValueMember = "NombreFichero"
    '
    'LabelBindingSource
    '
    Me.LabelBindingSource.DataMember = "Etiqueta"
    Me.LabelBindingSource.DataSource = Me.LabelDesignDataSet
    '
    'LabelDesignDataSet
    '
    Me.LabelDesignDataSet.DataSetName = "DsDisenyoEtiqueta"
    Me.LabelDesignDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.Panel1.Controls.Add(Me.PrintButton)
    Me.Panel1.Controls.Add(Me.UnmarkButton)
    Me.Panel1.Controls.Add(Me.ExitButton)
    Me.Panel1.Controls.Add(Me.HelpButton)
    Me.Panel1.Location = New System.Drawing.Point(773, 244)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(206, 233)
    Me.Panel1.TabIndex = 7
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.White
    Me.Panel2.Controls.Add(Me.GroupBox2)
    Me.Panel2.Controls.Add(Me.Panel1)
    Me.Panel2.Controls.Add(Me.GroupBox1)
    Me.Panel2.Controls.Add(Me.GroupBox6)
    Me.Panel2.Controls.Add(Me.GroupBox4)
    Me.Panel2.Controls.Add(Me.GroupBox5)
    Me.Panel2.Location = New System.Drawing.Point(7, 6)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(980, 478)
    Me.Panel2.TabIndex = 104
    '
    'PrintModifiedLabelsForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(995, 491)
    Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Name = "FormEtiArticulosModificados"
    Me.ShowInTaskbar = False
    Me.Text = "EMISIÓN DE ETIQUETAS DE ARTÍCULOS MODIFICADOS"
    Me.PanelPpal.ResumeLayout(False)
    Me.GroupBox4.ResumeLayout(False)
    Me.GroupBox4.PerformLayout()
    CType(Me.UnitCountOption, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.WarehouseNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.ModificationTypeGroup.ResumeLayout(False)
    Me.ModificationTypeGroup.PerformLayout()
    CType(Me.ModificationTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubfamilyFinalNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubfamilyStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FamilyFinalNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FamilyStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DeptFinalNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DeptStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticleFinalNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticleStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox5.ResumeLayout(False)
    CType(Me.LabelSortOption, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox6.ResumeLayout(False)
    Me.GroupBox6.PerformLayout()
    CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitCountOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DeptFinalPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptStartPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptFinalNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DeptStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleFinalPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleStartPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleFinalNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents SubfamilyFinalNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilyFinalNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilyStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyFinalLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FamilyFinalLabel As System.Windows.Forms.Label
    Friend WithEvents FamilyStartLabel As System.Windows.Forms.Label
    Friend WithEvents SubfamilyFinalPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyStartPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyFinalPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyStartPicker As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSortOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents LabelDesignDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelDesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents WarehouseAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WarehouseCaption As System.Windows.Forms.Label
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UnmarkButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ModificationTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ModificationTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents GeneralDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
