<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleLabelForm
    Inherits CapaUtil.FormBaseVisual

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.UnitOptionSet = New CapaUtil.TellaNoEditorOption
        Me.HelpButton = New CapaRecursos.BotonNaranja
        Me.ExitButton = New CapaRecursos.BotonNaranja
        Me.PrintButton = New CapaRecursos.BotonNaranja
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SubfamilyEndBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyStartBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyEndBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyStartBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyEndNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.SubfamilyStartNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.FamilyEndNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.FamilyStartNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.SubfamilyEndLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.FamilyEndLabel = New System.Windows.Forms.Label
        Me.FamilyStartLabel = New System.Windows.Forms.Label
        Me.DepartmentEndBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.DepartmentStartBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.DepartmentEndNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.DepartmentStartNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.ArticleEndBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleStartBrowse = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleEndNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.ArticleStartNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ArticleSalesOption = New CapaUtil.TellaNoEditorOption
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.OrderingOption = New CapaUtil.TellaNoEditorOption
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelTemplateCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UnitOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SubfamilyEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ArticleSalesOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.OrderingOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.LabelTemplateCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(746, 365)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.UnitOptionSet)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(168, 245)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(164, 107)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.TabStop = False
        '
        'UnitOptionSet
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.UnitOptionSet.Appearance = Appearance2
        Me.UnitOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.UnitOptionSet.BloquearEdicion = False
        Me.UnitOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitOptionSet.CheckedIndex = 0
        Me.UnitOptionSet.ItemAppearance = Appearance3
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Una Unidad"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Unidades Existentes"
        Me.UnitOptionSet.Items.Add(ValueListItem2)
        Me.UnitOptionSet.Items.Add(ValueListItem3)
        Me.UnitOptionSet.ItemSpacingVertical = 10
        Me.UnitOptionSet.Location = New System.Drawing.Point(11, 33)
        Me.UnitOptionSet.Name = "TellaNoEditorOption2"
        Me.UnitOptionSet.Size = New System.Drawing.Size(143, 55)
        Me.UnitOptionSet.TabIndex = 0
        Me.UnitOptionSet.Text = "Una Unidad"
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(17, 72)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(135, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 120)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.Size = New System.Drawing.Size(135, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(17, 17)
        Me.PrintButton.Name = "btnAceptar"
        Me.PrintButton.Size = New System.Drawing.Size(135, 44)
        Me.PrintButton.TabIndex = 3
        Me.PrintButton.Text = "EMITIR ETIQUETAS"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SubfamilyEndBrowse)
        Me.GroupBox2.Controls.Add(Me.SubfamilyStartBrowse)
        Me.GroupBox2.Controls.Add(Me.FamilyEndBrowse)
        Me.GroupBox2.Controls.Add(Me.FamilyStartBrowse)
        Me.GroupBox2.Controls.Add(Me.SubfamilyEndNumeric)
        Me.GroupBox2.Controls.Add(Me.SubfamilyStartNumeric)
        Me.GroupBox2.Controls.Add(Me.FamilyEndNumeric)
        Me.GroupBox2.Controls.Add(Me.FamilyStartNumeric)
        Me.GroupBox2.Controls.Add(Me.SubfamilyEndLabel)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.FamilyEndLabel)
        Me.GroupBox2.Controls.Add(Me.FamilyStartLabel)
        Me.GroupBox2.Controls.Add(Me.DepartmentEndBrowse)
        Me.GroupBox2.Controls.Add(Me.DepartmentStartBrowse)
        Me.GroupBox2.Controls.Add(Me.DepartmentEndNumeric)
        Me.GroupBox2.Controls.Add(Me.DepartmentStartNumeric)
        Me.GroupBox2.Controls.Add(Me.ArticleEndBrowse)
        Me.GroupBox2.Controls.Add(Me.ArticleStartBrowse)
        Me.GroupBox2.Controls.Add(Me.ArticleEndNumeric)
        Me.GroupBox2.Controls.Add(Me.ArticleStartNumeric)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(718, 157)
        Me.GroupBox2.TabIndex = 90
        Me.GroupBox2.TabStop = False
        '
        'SubfamilyEndBrowse
        '
        Me.SubfamilyEndBrowse.CausesValidation = False
        Me.SubfamilyEndBrowse.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyEndBrowse.Cfg02_TablaSQL = Nothing
        Me.SubfamilyEndBrowse.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyEndBrowse.Cfg04_WhereSQL = ""
        Me.SubfamilyEndBrowse.Cfg05_OrderBySQL = ""
        Me.SubfamilyEndBrowse.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyEndBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyEndBrowse.Location = New System.Drawing.Point(580, 117)
        Me.SubfamilyEndBrowse.Name = "SubfamFinBuscar"
        Me.SubfamilyEndBrowse.Size = New System.Drawing.Size(30, 20)
        Me.SubfamilyEndBrowse.TabIndex = 416
        Me.SubfamilyEndBrowse.TabStop = False
        Me.SubfamilyEndBrowse.Text = "..."
        Me.SubfamilyEndBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyEndBrowse.UseVisualStyleBackColor = True
        '
        'SubfamilyStartBrowse
        '
        Me.SubfamilyStartBrowse.CausesValidation = False
        Me.SubfamilyStartBrowse.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyStartBrowse.Cfg02_TablaSQL = Nothing
        Me.SubfamilyStartBrowse.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyStartBrowse.Cfg04_WhereSQL = ""
        Me.SubfamilyStartBrowse.Cfg05_OrderBySQL = ""
        Me.SubfamilyStartBrowse.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyStartBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyStartBrowse.Location = New System.Drawing.Point(580, 88)
        Me.SubfamilyStartBrowse.Name = "SubfamIniBuscar"
        Me.SubfamilyStartBrowse.Size = New System.Drawing.Size(30, 20)
        Me.SubfamilyStartBrowse.TabIndex = 415
        Me.SubfamilyStartBrowse.TabStop = False
        Me.SubfamilyStartBrowse.Text = "..."
        Me.SubfamilyStartBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyStartBrowse.UseVisualStyleBackColor = True
        '
        'FamilyEndBrowse
        '
        Me.FamilyEndBrowse.CausesValidation = False
        Me.FamilyEndBrowse.Cfg01_ControlEnlace = Nothing
        Me.FamilyEndBrowse.Cfg02_TablaSQL = Nothing
        Me.FamilyEndBrowse.Cfg03_ColumnasSQL = "*"
        Me.FamilyEndBrowse.Cfg04_WhereSQL = ""
        Me.FamilyEndBrowse.Cfg05_OrderBySQL = ""
        Me.FamilyEndBrowse.Cfg06_Enlazado_A_Clave = False
        Me.FamilyEndBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyEndBrowse.Location = New System.Drawing.Point(580, 55)
        Me.FamilyEndBrowse.Name = "FamFinBuscar"
        Me.FamilyEndBrowse.Size = New System.Drawing.Size(30, 20)
        Me.FamilyEndBrowse.TabIndex = 414
        Me.FamilyEndBrowse.TabStop = False
        Me.FamilyEndBrowse.Text = "..."
        Me.FamilyEndBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilyEndBrowse.UseVisualStyleBackColor = True
        '
        'FamilyStartBrowse
        '
        Me.FamilyStartBrowse.CausesValidation = False
        Me.FamilyStartBrowse.Cfg01_ControlEnlace = Nothing
        Me.FamilyStartBrowse.Cfg02_TablaSQL = Nothing
        Me.FamilyStartBrowse.Cfg03_ColumnasSQL = "*"
        Me.FamilyStartBrowse.Cfg04_WhereSQL = ""
        Me.FamilyStartBrowse.Cfg05_OrderBySQL = ""
        Me.FamilyStartBrowse.Cfg06_Enlazado_A_Clave = False
        Me.FamilyStartBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyStartBrowse.Location = New System.Drawing.Point(580, 25)
        Me.FamilyStartBrowse.Name = "FamIniBuscar"
        Me.FamilyStartBrowse.Size = New System.Drawing.Size(30, 20)
        Me.FamilyStartBrowse.TabIndex = 413
        Me.FamilyStartBrowse.TabStop = False
        Me.FamilyStartBrowse.Text = "..."
        Me.FamilyStartBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilyStartBrowse.UseVisualStyleBackColor = True
        '
        'SubfamilyEndNumeric
        '
        Me.SubfamilyEndNumeric.Location = New System.Drawing.Point(516, 116)
        Me.SubfamilyEndNumeric.Name = "SubfamFin"
        Me.SubfamilyEndNumeric.Size = New System.Drawing.Size(58, 22)
        Me.SubfamilyEndNumeric.TabIndex = 412
        Me.SubfamilyEndNumeric.Value = System.Decimal.Zero
        '
        'SubfamilyStartNumeric
        '
        Me.SubfamilyStartNumeric.Location = New System.Drawing.Point(516, 87)
        Me.SubfamilyStartNumeric.Name = "SubfamIni"
        Me.SubfamilyStartNumeric.Size = New System.Drawing.Size(58, 22)
        Me.SubfamilyStartNumeric.TabIndex = 411
        Me.SubfamilyStartNumeric.Value = System.Decimal.Zero
        '
        'FamilyEndNumeric
        '
        Me.FamilyEndNumeric.Location = New System.Drawing.Point(516, 54)
        Me.FamilyEndNumeric.Name = "FamFin"
        Me.FamilyEndNumeric.Size = New System.Drawing.Size(58, 22)
        Me.FamilyEndNumeric.TabIndex = 410
        Me.FamilyEndNumeric.Value = System.Decimal.Zero
        '
        'FamilyStartNumeric
        '
        Me.FamilyStartNumeric.Location = New System.Drawing.Point(516, 24)
        Me.FamilyStartNumeric.Name = "FamIni"
        Me.FamilyStartNumeric.Size = New System.Drawing.Size(58, 22)
        Me.FamilyStartNumeric.TabIndex = 409
        Me.FamilyStartNumeric.Value = System.Decimal.Zero
        '
        'SubfamilyEndLabel
        '
        Me.SubfamilyEndLabel.AutoSize = True
        Me.SubfamilyEndLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyEndLabel.Location = New System.Drawing.Point(394, 120)
        Me.SubfamilyEndLabel.Name = "Label9"
        Me.SubfamilyEndLabel.Size = New System.Drawing.Size(96, 15)
        Me.SubfamilyEndLabel.TabIndex = 408
        Me.SubfamilyEndLabel.Text = "Subfamilia Final"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(394, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 407
        Me.Label8.Text = "Subfamilia Inicial"
        '
        'FamilyEndLabel
        '
        Me.FamilyEndLabel.AutoSize = True
        Me.FamilyEndLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyEndLabel.Location = New System.Drawing.Point(394, 58)
        Me.FamilyEndLabel.Name = "Label7"
        Me.FamilyEndLabel.Size = New System.Drawing.Size(76, 15)
        Me.FamilyEndLabel.TabIndex = 406
        Me.FamilyEndLabel.Text = "Familia Final"
        '
        'FamilyStartLabel
        '
        Me.FamilyStartLabel.AutoSize = True
        Me.FamilyStartLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyStartLabel.Location = New System.Drawing.Point(394, 28)
        Me.FamilyStartLabel.Name = "Label6"
        Me.FamilyStartLabel.Size = New System.Drawing.Size(83, 15)
        Me.FamilyStartLabel.TabIndex = 405
        Me.FamilyStartLabel.Text = "Familia Inicial"
        '
        'DepartmentEndBrowse
        '
        Me.DepartmentEndBrowse.CausesValidation = False
        Me.DepartmentEndBrowse.Cfg01_ControlEnlace = Nothing
        Me.DepartmentEndBrowse.Cfg02_TablaSQL = Nothing
        Me.DepartmentEndBrowse.Cfg03_ColumnasSQL = "*"
        Me.DepartmentEndBrowse.Cfg04_WhereSQL = ""
        Me.DepartmentEndBrowse.Cfg05_OrderBySQL = ""
        Me.DepartmentEndBrowse.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentEndBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentEndBrowse.Location = New System.Drawing.Point(218, 117)
        Me.DepartmentEndBrowse.Name = "DeptoFinBuscar"
        Me.DepartmentEndBrowse.Size = New System.Drawing.Size(30, 20)
        Me.DepartmentEndBrowse.TabIndex = 404
        Me.DepartmentEndBrowse.TabStop = False
        Me.DepartmentEndBrowse.Text = "..."
        Me.DepartmentEndBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepartmentEndBrowse.UseVisualStyleBackColor = True
        '
        'DepartmentStartBrowse
        '
        Me.DepartmentStartBrowse.CausesValidation = False
        Me.DepartmentStartBrowse.Cfg01_ControlEnlace = Nothing
        Me.DepartmentStartBrowse.Cfg02_TablaSQL = Nothing
        Me.DepartmentStartBrowse.Cfg03_ColumnasSQL = "*"
        Me.DepartmentStartBrowse.Cfg04_WhereSQL = ""
        Me.DepartmentStartBrowse.Cfg05_OrderBySQL = ""
        Me.DepartmentStartBrowse.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentStartBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentStartBrowse.Location = New System.Drawing.Point(218, 88)
        Me.DepartmentStartBrowse.Name = "DeptoIniBuscar"
        Me.DepartmentStartBrowse.Size = New System.Drawing.Size(30, 20)
        Me.DepartmentStartBrowse.TabIndex = 403
        Me.DepartmentStartBrowse.TabStop = False
        Me.DepartmentStartBrowse.Text = "..."
        Me.DepartmentStartBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepartmentStartBrowse.UseVisualStyleBackColor = True
        '
        'DepartmentEndNumeric
        '
        Me.DepartmentEndNumeric.Location = New System.Drawing.Point(150, 116)
        Me.DepartmentEndNumeric.Name = "DeptoFin"
        Me.DepartmentEndNumeric.Size = New System.Drawing.Size(58, 22)
        Me.DepartmentEndNumeric.TabIndex = 402
        Me.DepartmentEndNumeric.Value = System.Decimal.Zero
        '
        'DepartmentStartNumeric
        '
        Me.DepartmentStartNumeric.Location = New System.Drawing.Point(150, 87)
        Me.DepartmentStartNumeric.Name = "DeptoIni"
        Me.DepartmentStartNumeric.Size = New System.Drawing.Size(58, 22)
        Me.DepartmentStartNumeric.TabIndex = 401
        Me.DepartmentStartNumeric.Value = System.Decimal.Zero
        '
        'ArticleEndBrowse
        '
        Me.ArticleEndBrowse.CausesValidation = False
        Me.ArticleEndBrowse.Cfg01_ControlEnlace = Nothing
        Me.ArticleEndBrowse.Cfg02_TablaSQL = Nothing
        Me.ArticleEndBrowse.Cfg03_ColumnasSQL = "*"
        Me.ArticleEndBrowse.Cfg04_WhereSQL = ""
        Me.ArticleEndBrowse.Cfg05_OrderBySQL = ""
        Me.ArticleEndBrowse.Cfg06_Enlazado_A_Clave = False
        Me.ArticleEndBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleEndBrowse.Location = New System.Drawing.Point(313, 55)
        Me.ArticleEndBrowse.Name = "ArtFinBuscar"
        Me.ArticleEndBrowse.Size = New System.Drawing.Size(30, 20)
        Me.ArticleEndBrowse.TabIndex = 400
        Me.ArticleEndBrowse.TabStop = False
        Me.ArticleEndBrowse.Text = "..."
        Me.ArticleEndBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleEndBrowse.UseVisualStyleBackColor = True
        '
        'ArticleStartBrowse
        '
        Me.ArticleStartBrowse.CausesValidation = False
        Me.ArticleStartBrowse.Cfg01_ControlEnlace = Nothing
        Me.ArticleStartBrowse.Cfg02_TablaSQL = Nothing
        Me.ArticleStartBrowse.Cfg03_ColumnasSQL = "*"
        Me.ArticleStartBrowse.Cfg04_WhereSQL = ""
        Me.ArticleStartBrowse.Cfg05_OrderBySQL = ""
        Me.ArticleStartBrowse.Cfg06_Enlazado_A_Clave = False
        Me.ArticleStartBrowse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleStartBrowse.Location = New System.Drawing.Point(313, 25)
        Me.ArticleStartBrowse.Name = "ArtIniBuscar"
        Me.ArticleStartBrowse.Size = New System.Drawing.Size(30, 20)
        Me.ArticleStartBrowse.TabIndex = 398
        Me.ArticleStartBrowse.TabStop = False
        Me.ArticleStartBrowse.Text = "..."
        Me.ArticleStartBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleStartBrowse.UseVisualStyleBackColor = True
        '
        'ArticleEndNumeric
        '
        Me.ArticleEndNumeric.Location = New System.Drawing.Point(150, 54)
        Me.ArticleEndNumeric.Name = "ArtFin"
        Me.ArticleEndNumeric.Size = New System.Drawing.Size(157, 22)
        Me.ArticleEndNumeric.TabIndex = 5
        Me.ArticleEndNumeric.Value = Nothing
        '
        'ArticleStartNumeric
        '
        Me.ArticleStartNumeric.Location = New System.Drawing.Point(150, 24)
        Me.ArticleStartNumeric.Name = "ArtIni"
        Me.ArticleStartNumeric.Size = New System.Drawing.Size(157, 22)
        Me.ArticleStartNumeric.TabIndex = 4
        Me.ArticleStartNumeric.Value = System.Decimal.Zero
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Departamento Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Departamento Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Artículo Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Artículo Inicial"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ArticleSalesOption)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 245)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(154, 107)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPCIONES"
        '
        'ArticleSalesOption
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArticleSalesOption.Appearance = Appearance26
        Me.ArticleSalesOption.BackColor = System.Drawing.Color.Transparent
        Me.ArticleSalesOption.BloquearEdicion = False
        Me.ArticleSalesOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ArticleSalesOption.CheckedIndex = 0
        Me.ArticleSalesOption.ItemAppearance = Appearance27
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Artículos de Venta"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Todos"
        Me.ArticleSalesOption.Items.Add(ValueListItem4)
        Me.ArticleSalesOption.Items.Add(ValueListItem5)
        Me.ArticleSalesOption.ItemSpacingVertical = 10
        Me.ArticleSalesOption.Location = New System.Drawing.Point(6, 33)
        Me.ArticleSalesOption.Name = "TellaNoEditorOption1"
        Me.ArticleSalesOption.Size = New System.Drawing.Size(137, 55)
        Me.ArticleSalesOption.TabIndex = 0
        Me.ArticleSalesOption.Text = "Artículos de Venta"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.OrderingOption)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(338, 245)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(214, 107)
        Me.GroupBox5.TabIndex = 95
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ORDENACIÓN DE LAS ETIQUETAS"
        '
        'OrderingOption
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Me.OrderingOption.Appearance = Appearance32
        Me.OrderingOption.BackColor = System.Drawing.Color.Transparent
        Me.OrderingOption.BloquearEdicion = False
        Me.OrderingOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OrderingOption.CheckedIndex = 0
        Me.OrderingOption.ItemAppearance = Appearance31
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Por Artículo"
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Por Departamento de Venta"
        ValueListItem8.DataValue = 3
        ValueListItem8.DisplayText = "Por Familia"
        Me.OrderingOption.Items.Add(ValueListItem6)
        Me.OrderingOption.Items.Add(ValueListItem7)
        Me.OrderingOption.Items.Add(ValueListItem8)
        Me.OrderingOption.ItemSpacingVertical = 10
        Me.OrderingOption.Location = New System.Drawing.Point(14, 25)
        Me.OrderingOption.Name = "TellaNoEditorOption3"
        Me.OrderingOption.Size = New System.Drawing.Size(187, 76)
        Me.OrderingOption.TabIndex = 0
        Me.OrderingOption.Text = "Por Artículo"
        '
        'LabelDataSet
        '
        Me.LabelDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDataSet
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.LabelTemplateCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 179)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(546, 56)
        Me.GroupBox6.TabIndex = 103
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(125, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Diseño"
        '
        'LabelTemplateCombo
        '
        Me.LabelTemplateCombo.AutoEdit = False
        Me.LabelTemplateCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.LabelTemplateCombo.DataSource = Me.LabelBindingSource
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelTemplateCombo.DisplayLayout.Appearance = Appearance33
        UltraGridColumn215.Header.VisiblePosition = 0
        UltraGridColumn216.Header.Caption = "Descripción"
        UltraGridColumn216.Header.VisiblePosition = 1
        UltraGridColumn217.Header.VisiblePosition = 2
        UltraGridColumn217.Hidden = True
        UltraGridColumn218.Header.VisiblePosition = 3
        UltraGridColumn218.Hidden = True
        UltraGridColumn219.Header.VisiblePosition = 4
        UltraGridColumn219.Hidden = True
        UltraGridColumn220.Header.VisiblePosition = 5
        UltraGridColumn220.Hidden = True
        UltraGridColumn221.Header.VisiblePosition = 6
        UltraGridColumn221.Hidden = True
        UltraGridColumn222.Header.Caption = "Altura Etiqueta"
        UltraGridColumn222.Header.VisiblePosition = 7
        UltraGridColumn223.Header.Caption = "Anchura Etiqueta"
        UltraGridColumn223.Header.VisiblePosition = 8
        UltraGridColumn224.Header.VisiblePosition = 9
        UltraGridColumn224.Hidden = True
        UltraGridColumn225.Header.VisiblePosition = 10
        UltraGridColumn225.Hidden = True
        UltraGridColumn226.Header.VisiblePosition = 11
        UltraGridColumn226.Hidden = True
        UltraGridColumn227.Header.VisiblePosition = 12
        UltraGridColumn227.Hidden = True
        UltraGridColumn228.Header.Caption = "Papel Altura"
        UltraGridColumn228.Header.VisiblePosition = 13
        UltraGridColumn229.Header.Caption = "Papel Anchura"
        UltraGridColumn229.Header.VisiblePosition = 14
        UltraGridColumn230.Header.VisiblePosition = 15
        UltraGridColumn230.Hidden = True
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230})
        Me.LabelTemplateCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.LabelTemplateCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LabelTemplateCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelTemplateCombo.DisplayLayout.GroupByBox.Appearance = Appearance23
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelTemplateCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
        Me.LabelTemplateCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance24.BackColor2 = System.Drawing.SystemColors.Control
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelTemplateCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance24
        Me.LabelTemplateCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.LabelTemplateCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTemplateCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance22.BackColor = System.Drawing.SystemColors.Highlight
        Appearance22.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LabelTemplateCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.LabelTemplateCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelTemplateCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelTemplateCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelTemplateCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LabelTemplateCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.LabelTemplateCombo.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Appearance29.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LabelTemplateCombo.DisplayLayout.Override.CellAppearance = Appearance29
        Me.LabelTemplateCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LabelTemplateCombo.DisplayLayout.Override.CellPadding = 0
        Me.LabelTemplateCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance36.BackColor = System.Drawing.SystemColors.Control
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelTemplateCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance36
        Appearance37.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LabelTemplateCombo.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.LabelTemplateCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.LabelTemplateCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Me.LabelTemplateCombo.DisplayLayout.Override.RowAppearance = Appearance34
        Me.LabelTemplateCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelTemplateCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelTemplateCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelTemplateCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LabelTemplateCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.LabelTemplateCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LabelTemplateCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LabelTemplateCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LabelTemplateCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LabelTemplateCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LabelTemplateCombo.DisplayMember = "Descripcion"
        Me.LabelTemplateCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.LabelTemplateCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTemplateCombo.Location = New System.Drawing.Point(177, 19)
        Me.LabelTemplateCombo.Name = "UltraCombo1"
        Me.LabelTemplateCombo.Size = New System.Drawing.Size(245, 22)
        Me.LabelTemplateCombo.TabIndex = 103
        Me.LabelTemplateCombo.ValueMember = "NombreFichero"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.PrintButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(566, 179)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(168, 175)
        Me.Panel1.TabIndex = 104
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
        Me.Panel2.Location = New System.Drawing.Point(5, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(735, 355)
        Me.Panel2.TabIndex = 105
        '
        'ArticleLabelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 365)
        Me.Name = "FormEtiArtGen"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS DE ARTÍCULOS EN GENERAL"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.UnitOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SubfamilyEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ArticleSalesOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.OrderingOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.LabelTemplateCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents PrintButton As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DepartmentEndBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentStartBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentEndNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DepartmentStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleEndBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleStartBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleEndNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleSalesOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents SubfamilyEndNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilyEndNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilyStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyEndLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FamilyEndLabel As System.Windows.Forms.Label
    Friend WithEvents FamilyStartLabel As System.Windows.Forms.Label
    Friend WithEvents SubfamilyEndBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyStartBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyEndBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyStartBrowse As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents OrderingOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelTemplateCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
