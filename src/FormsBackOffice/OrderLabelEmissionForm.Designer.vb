<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderLabelEmissionForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim NombreFichero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim TipoEtiqueta As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim CodModelo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim ModeloDescripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim ModeloEspaciadoV As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim ModeloEspaciadoH As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim ModeloAltura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim ModeloAnchura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim PapelMargenInferior As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim PapelMargenSuperior As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim PapelMargenDerecho As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim PapelMargenIzquierdo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim PapelAltura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim PapelAnchura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim PapelOrientacionVertical As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.UnitOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.SerieCaptionLabel = New System.Windows.Forms.Label()
        Me.OrderEndSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.OrderStartSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.OrderEndNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.OrderStartNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.SupplierEndSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierEndLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierStartSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierStartLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierEndNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.SupplierStartNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SalesOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelDesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UnitOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.OrderEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SalesOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(745, 362)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.UnitOptionSet)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(274, 237)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 103)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.TabStop = False
        '
        'UnitOptionSet
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Me.UnitOptionSet.Appearance = Appearance21
        Me.UnitOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.UnitOptionSet.BloquearEdicion = False
        Me.UnitOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitOptionSet.CheckedIndex = 0
        Me.UnitOptionSet.ItemAppearance = Appearance1
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Una Unidad"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Unidades Existentes en Pedidos"
        Me.UnitOptionSet.Items.Add(ValueListItem1)
        Me.UnitOptionSet.Items.Add(ValueListItem2)
        Me.UnitOptionSet.ItemSpacingVertical = 10
        Me.UnitOptionSet.Location = New System.Drawing.Point(21, 24)
        Me.UnitOptionSet.Name = "TellaNoEditorOption2"
        Me.UnitOptionSet.Size = New System.Drawing.Size(213, 55)
        Me.UnitOptionSet.TabIndex = 0
        Me.UnitOptionSet.Text = "Una Unidad"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(12, 69)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(164, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(12, 118)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(164, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitButton
        '
        Me.EmitButton.Appearance = Appearance9
        Me.EmitButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitButton.ConHover = True
        Me.EmitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.EmitButton.Image = Nothing
        Me.EmitButton.Location = New System.Drawing.Point(12, 14)
        Me.EmitButton.Name = "btnAceptar"
        Me.EmitButton.PressedAppearance = Appearance9
        Me.EmitButton.Size = New System.Drawing.Size(164, 43)
        Me.EmitButton.TabIndex = 3
        Me.EmitButton.Text = "EMITIR ETIQUETAS"
        Me.EmitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BuscarSerie)
        Me.GroupBox2.Controls.Add(Me.lblSerie)
        Me.GroupBox2.Controls.Add(Me.SerieCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.OrderEndSearchButton)
        Me.GroupBox2.Controls.Add(Me.OrderStartSearchButton)
        Me.GroupBox2.Controls.Add(Me.OrderEndNumeric)
        Me.GroupBox2.Controls.Add(Me.OrderStartNumeric)
        Me.GroupBox2.Controls.Add(Me.SupplierEndSearchButton)
        Me.GroupBox2.Controls.Add(Me.SupplierEndLabel)
        Me.GroupBox2.Controls.Add(Me.SupplierStartSearchButton)
        Me.GroupBox2.Controls.Add(Me.SupplierStartLabel)
        Me.GroupBox2.Controls.Add(Me.SupplierEndNumeric)
        Me.GroupBox2.Controls.Add(Me.SupplierStartNumeric)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(718, 159)
        Me.GroupBox2.TabIndex = 90
        Me.GroupBox2.TabStop = False
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Image = Nothing
        Me.BuscarSerie.Location = New System.Drawing.Point(249, 84)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(30, 22)
        Me.BuscarSerie.TabIndex = 411
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.Location = New System.Drawing.Point(141, 84)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(98, 22)
        Me.lblSerie.TabIndex = 410
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerieCaptionLabel
        '
        Me.SerieCaptionLabel.AutoSize = True
        Me.SerieCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieCaptionLabel.Location = New System.Drawing.Point(18, 88)
        Me.SerieCaptionLabel.Name = "Label6"
        Me.SerieCaptionLabel.Size = New System.Drawing.Size(37, 15)
        Me.SerieCaptionLabel.TabIndex = 409
        Me.SerieCaptionLabel.Text = "Serie"
        '
        'OrderEndSearchButton
        '
        Me.OrderEndSearchButton.CausesValidation = False
        Me.OrderEndSearchButton.Cfg01_ControlEnlace = Nothing
        Me.OrderEndSearchButton.Cfg02_TablaSQL = Nothing
        Me.OrderEndSearchButton.Cfg03_ColumnasSQL = "*"
        Me.OrderEndSearchButton.Cfg04_WhereSQL = ""
        Me.OrderEndSearchButton.Cfg05_OrderBySQL = ""
        Me.OrderEndSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.OrderEndSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderEndSearchButton.Location = New System.Drawing.Point(506, 115)
        Me.OrderEndSearchButton.Name = "PedFinBuscar"
        Me.OrderEndSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.OrderEndSearchButton.TabIndex = 404
        Me.OrderEndSearchButton.TabStop = False
        Me.OrderEndSearchButton.Text = "..."
        Me.OrderEndSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OrderEndSearchButton.UseVisualStyleBackColor = True
        '
        'OrderStartSearchButton
        '
        Me.OrderStartSearchButton.CausesValidation = False
        Me.OrderStartSearchButton.Cfg01_ControlEnlace = Nothing
        Me.OrderStartSearchButton.Cfg02_TablaSQL = Nothing
        Me.OrderStartSearchButton.Cfg03_ColumnasSQL = "*"
        Me.OrderStartSearchButton.Cfg04_WhereSQL = ""
        Me.OrderStartSearchButton.Cfg05_OrderBySQL = ""
        Me.OrderStartSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.OrderStartSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderStartSearchButton.Location = New System.Drawing.Point(249, 115)
        Me.OrderStartSearchButton.Name = "PedIniBuscar"
        Me.OrderStartSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.OrderStartSearchButton.TabIndex = 403
        Me.OrderStartSearchButton.TabStop = False
        Me.OrderStartSearchButton.Text = "..."
        Me.OrderStartSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OrderStartSearchButton.UseVisualStyleBackColor = True
        '
        'OrderEndNumeric
        '
        Me.OrderEndNumeric.Location = New System.Drawing.Point(398, 115)
        Me.OrderEndNumeric.Name = "PedFin"
        Me.OrderEndNumeric.Size = New System.Drawing.Size(98, 22)
        Me.OrderEndNumeric.TabIndex = 402
        Me.OrderEndNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OrderStartNumeric
        '
        Me.OrderStartNumeric.Location = New System.Drawing.Point(141, 115)
        Me.OrderStartNumeric.Name = "PedIni"
        Me.OrderStartNumeric.Size = New System.Drawing.Size(98, 22)
        Me.OrderStartNumeric.TabIndex = 401
        Me.OrderStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'SupplierEndSearchButton
        '
        Me.SupplierEndSearchButton.CausesValidation = False
        Me.SupplierEndSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SupplierEndSearchButton.Cfg02_TablaSQL = Nothing
        Me.SupplierEndSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SupplierEndSearchButton.Cfg04_WhereSQL = ""
        Me.SupplierEndSearchButton.Cfg05_OrderBySQL = ""
        Me.SupplierEndSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SupplierEndSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierEndSearchButton.Location = New System.Drawing.Point(249, 55)
        Me.SupplierEndSearchButton.Name = "ProvFinBuscar"
        Me.SupplierEndSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.SupplierEndSearchButton.TabIndex = 400
        Me.SupplierEndSearchButton.TabStop = False
        Me.SupplierEndSearchButton.Text = "..."
        Me.SupplierEndSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierEndSearchButton.UseVisualStyleBackColor = True
        '
        'SupplierEndLabel
        '
        Me.SupplierEndLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierEndLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierEndLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierEndLabel.cfg02_TablaLectura = Nothing
        Me.SupplierEndLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierEndLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierEndLabel.Location = New System.Drawing.Point(297, 55)
        Me.SupplierEndLabel.Name = "CAProveedorFin"
        Me.SupplierEndLabel.Size = New System.Drawing.Size(404, 22)
        Me.SupplierEndLabel.TabIndex = 399
        Me.SupplierEndLabel.UseMnemonic = False
        '
        'SupplierStartSearchButton
        '
        Me.SupplierStartSearchButton.CausesValidation = False
        Me.SupplierStartSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SupplierStartSearchButton.Cfg02_TablaSQL = Nothing
        Me.SupplierStartSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SupplierStartSearchButton.Cfg04_WhereSQL = ""
        Me.SupplierStartSearchButton.Cfg05_OrderBySQL = ""
        Me.SupplierStartSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SupplierStartSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierStartSearchButton.Location = New System.Drawing.Point(249, 24)
        Me.SupplierStartSearchButton.Name = "ProvIniBuscar"
        Me.SupplierStartSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.SupplierStartSearchButton.TabIndex = 398
        Me.SupplierStartSearchButton.TabStop = False
        Me.SupplierStartSearchButton.Text = "..."
        Me.SupplierStartSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierStartSearchButton.UseVisualStyleBackColor = True
        '
        'SupplierStartLabel
        '
        Me.SupplierStartLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierStartLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierStartLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierStartLabel.cfg02_TablaLectura = Nothing
        Me.SupplierStartLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierStartLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierStartLabel.Location = New System.Drawing.Point(297, 24)
        Me.SupplierStartLabel.Name = "CAProveedorIni"
        Me.SupplierStartLabel.Size = New System.Drawing.Size(404, 22)
        Me.SupplierStartLabel.TabIndex = 397
        Me.SupplierStartLabel.UseMnemonic = False
        '
        'SupplierEndNumeric
        '
        Me.SupplierEndNumeric.Location = New System.Drawing.Point(141, 55)
        Me.SupplierEndNumeric.Name = "ProvFin"
        Me.SupplierEndNumeric.Size = New System.Drawing.Size(98, 22)
        Me.SupplierEndNumeric.TabIndex = 5
        Me.SupplierEndNumeric.Value = Nothing
        '
        'SupplierStartNumeric
        '
        Me.SupplierStartNumeric.Location = New System.Drawing.Point(141, 24)
        Me.SupplierStartNumeric.Name = "ProvIni"
        Me.SupplierStartNumeric.Size = New System.Drawing.Size(98, 22)
        Me.SupplierStartNumeric.TabIndex = 4
        Me.SupplierStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(298, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Pedido Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Pedido Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Proveedor Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Proveedor Inicial"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SalesOptionSet)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 237)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 103)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPCIONES"
        '
        'SalesOptionSet
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SalesOptionSet.Appearance = Appearance5
        Me.SalesOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.SalesOptionSet.BloquearEdicion = False
        Me.SalesOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SalesOptionSet.CheckedIndex = 0
        Me.SalesOptionSet.ItemAppearance = Appearance3
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Artículos de Venta"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Todos"
        Me.SalesOptionSet.Items.Add(ValueListItem3)
        Me.SalesOptionSet.Items.Add(ValueListItem4)
        Me.SalesOptionSet.ItemSpacingVertical = 10
        Me.SalesOptionSet.Location = New System.Drawing.Point(21, 24)
        Me.SalesOptionSet.Name = "TellaNoEditorOption1"
        Me.SalesOptionSet.Size = New System.Drawing.Size(213, 55)
        Me.SalesOptionSet.TabIndex = 0
        Me.SalesOptionSet.Text = "Artículos de Venta"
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
        Me.GroupBox6.Controls.Add(Me.LabelDesignCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(5, 171)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(529, 56)
        Me.GroupBox6.TabIndex = 104
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(116, 23)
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
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelDesignCombo.DisplayLayout.Appearance = Appearance6
        NombreFichero.Header.VisiblePosition = 0
        Descripcion.Header.Caption = "Descripción"
        Descripcion.Header.VisiblePosition = 1
        TipoEtiqueta.Header.VisiblePosition = 2
        TipoEtiqueta.Hidden = True
        CodModelo.Header.VisiblePosition = 3
        CodModelo.Hidden = True
        ModeloDescripcion.Header.VisiblePosition = 4
        ModeloDescripcion.Hidden = True
        ModeloEspaciadoV.Header.VisiblePosition = 5
        ModeloEspaciadoV.Hidden = True
        ModeloEspaciadoH.Header.VisiblePosition = 6
        ModeloEspaciadoH.Hidden = True
        ModeloAltura.Header.Caption = "Altura Etiqueta"
        ModeloAltura.Header.VisiblePosition = 7
        ModeloAnchura.Header.Caption = "Anchura Etiqueta"
        ModeloAnchura.Header.VisiblePosition = 8
        PapelMargenInferior.Header.VisiblePosition = 9
        PapelMargenInferior.Hidden = True
        PapelMargenSuperior.Header.VisiblePosition = 10
        PapelMargenSuperior.Hidden = True
        PapelMargenDerecho.Header.VisiblePosition = 11
        PapelMargenDerecho.Hidden = True
        PapelMargenIzquierdo.Header.VisiblePosition = 12
        PapelMargenIzquierdo.Hidden = True
        PapelAltura.Header.Caption = "Papel Altura"
        PapelAltura.Header.VisiblePosition = 13
        PapelAnchura.Header.Caption = "Papel Anchura"
        PapelAnchura.Header.VisiblePosition = 14
        PapelOrientacionVertical.Header.VisiblePosition = 15
        PapelOrientacionVertical.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {NombreFichero, Descripcion, TipoEtiqueta, CodModelo, ModeloDescripcion, ModeloEspaciadoV, ModeloEspaciadoH, ModeloAltura, ModeloAnchura, PapelMargenInferior, PapelMargenSuperior, PapelMargenDerecho, PapelMargenIzquierdo, PapelAltura, PapelAnchura, PapelOrientacionVertical})
        Me.LabelDesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LabelDesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LabelDesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.LabelDesignCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.LabelDesignCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelDesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LabelDesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.LabelDesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelDesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Appearance15.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LabelDesignCombo.DisplayLayout.Override.CellAppearance = Appearance15
        Me.LabelDesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LabelDesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.LabelDesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Me.LabelDesignCombo.DisplayLayout.Override.RowAppearance = Appearance18
        Me.LabelDesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LabelDesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.LabelDesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LabelDesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LabelDesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LabelDesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LabelDesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LabelDesignCombo.DisplayMember = "Descripcion"
        Me.LabelDesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.LabelDesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignCombo.Location = New System.Drawing.Point(168, 19)
        Me.LabelDesignCombo.Name = "UltraCombo1"
        Me.LabelDesignCombo.Size = New System.Drawing.Size(245, 22)
        Me.LabelDesignCombo.TabIndex = 103
        Me.LabelDesignCombo.ValueMember = "NombreFichero"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.EmitButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(543, 178)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(189, 168)
        Me.Panel1.TabIndex = 412
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Location = New System.Drawing.Point(6, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(732, 347)
        Me.Panel2.TabIndex = 413
        '
        'OrderLabelEmissionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 362)
        Me.Name = "FormEtiNumPedido"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS POR NÚMERO DE PEDIDO"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.UnitOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.OrderEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SalesOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OrderEndSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents OrderStartSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents OrderEndNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OrderStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SupplierEndSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierEndLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierStartSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierStartLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierEndNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SupplierStartNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SalesOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents SerieCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As BindingSource
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents LabelDesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
