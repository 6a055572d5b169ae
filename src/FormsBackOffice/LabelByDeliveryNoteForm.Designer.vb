<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelByDeliveryNoteForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EmitLabelsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick
        Me.lblSerie = New System.Windows.Forms.Label
        Me.SerieCaptionLabel = New System.Windows.Forms.Label
        Me.FinalDeliveryNoteSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.InitialDeliveryNoteSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.FinalDeliveryNoteNumber = New CapaUtil.TellaNoEditorNumerico
        Me.InitialDeliveryNoteNumber = New CapaUtil.TellaNoEditorNumerico
        Me.FinalSupplierSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.FinalSupplierLabel = New CapaUtil.TellaNoLabelAsociado
        Me.InitialSupplierSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.InitialSupplierLabel = New CapaUtil.TellaNoLabelAsociado
        Me.FinalSupplierNumber = New CapaUtil.TellaNoEditorNumerico
        Me.InitialSupplierNumber = New CapaUtil.TellaNoEditorNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SalesItemsOption = New CapaUtil.TellaNoEditorOption
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.UnitsOption = New CapaUtil.TellaNoEditorOption
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ArticleTypeGroupBox = New System.Windows.Forms.GroupBox
        Me.ArticleTypeOption = New CapaUtil.TellaNoEditorOption
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelLayoutCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FinalDeliveryNoteNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDeliveryNoteNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSupplierNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialSupplierNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SalesItemsOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.ArticleTypeGroupBox.SuspendLayout()
        CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelLayoutCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(753, 366)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(13, 75)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(151, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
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
        Me.ExitButton.Location = New System.Drawing.Point(13, 123)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(151, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitLabelsButton
        '
        Me.EmitLabelsButton.Appearance = Appearance3
        Me.EmitLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitLabelsButton.ConHover = True
        Me.EmitLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.EmitLabelsButton.Image = Nothing
        Me.EmitLabelsButton.Location = New System.Drawing.Point(13, 14)
        Me.EmitLabelsButton.Name = "btnEmitirEtiquetas"
        Me.EmitLabelsButton.PressedAppearance = Appearance3
        Me.EmitLabelsButton.Size = New System.Drawing.Size(151, 50)
        Me.EmitLabelsButton.TabIndex = 3
        Me.EmitLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.EmitLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitLabelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BuscarSerie)
        Me.GroupBox2.Controls.Add(Me.lblSerie)
        Me.GroupBox2.Controls.Add(Me.SerieCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.FinalDeliveryNoteSearchButton)
        Me.GroupBox2.Controls.Add(Me.InitialDeliveryNoteSearchButton)
        Me.GroupBox2.Controls.Add(Me.FinalDeliveryNoteNumber)
        Me.GroupBox2.Controls.Add(Me.InitialDeliveryNoteNumber)
        Me.GroupBox2.Controls.Add(Me.FinalSupplierSearchButton)
        Me.GroupBox2.Controls.Add(Me.FinalSupplierLabel)
        Me.GroupBox2.Controls.Add(Me.InitialSupplierSearchButton)
        Me.GroupBox2.Controls.Add(Me.InitialSupplierLabel)
        Me.GroupBox2.Controls.Add(Me.FinalSupplierNumber)
        Me.GroupBox2.Controls.Add(Me.InitialSupplierNumber)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(718, 159)
        Me.GroupBox2.TabIndex = 85
        Me.GroupBox2.TabStop = False
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(249, 86)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(30, 21)
        Me.BuscarSerie.TabIndex = 408
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.Location = New System.Drawing.Point(141, 85)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(98, 22)
        Me.lblSerie.TabIndex = 406
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerieCaptionLabel
        '
        Me.SerieCaptionLabel.AutoSize = True
        Me.SerieCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieCaptionLabel.Location = New System.Drawing.Point(18, 89)
        Me.SerieCaptionLabel.Name = "Label6"
        Me.SerieCaptionLabel.Size = New System.Drawing.Size(37, 15)
        Me.SerieCaptionLabel.TabIndex = 405
        Me.SerieCaptionLabel.Text = "Serie"
        '
        'FinalDeliveryNoteSearchButton
        '
        Me.FinalDeliveryNoteSearchButton.CausesValidation = False
        Me.FinalDeliveryNoteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FinalDeliveryNoteSearchButton.Cfg02_TablaSQL = Nothing
        Me.FinalDeliveryNoteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FinalDeliveryNoteSearchButton.Cfg04_WhereSQL = ""
        Me.FinalDeliveryNoteSearchButton.Cfg05_OrderBySQL = ""
        Me.FinalDeliveryNoteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FinalDeliveryNoteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDeliveryNoteSearchButton.Location = New System.Drawing.Point(506, 119)
        Me.FinalDeliveryNoteSearchButton.Name = "AlbaFinBuscar"
        Me.FinalDeliveryNoteSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.FinalDeliveryNoteSearchButton.TabIndex = 404
        Me.FinalDeliveryNoteSearchButton.TabStop = False
        Me.FinalDeliveryNoteSearchButton.Text = "..."
        Me.FinalDeliveryNoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FinalDeliveryNoteSearchButton.UseVisualStyleBackColor = True
        '
        'InitialDeliveryNoteSearchButton
        '
        Me.InitialDeliveryNoteSearchButton.CausesValidation = False
        Me.InitialDeliveryNoteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.InitialDeliveryNoteSearchButton.Cfg02_TablaSQL = Nothing
        Me.InitialDeliveryNoteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.InitialDeliveryNoteSearchButton.Cfg04_WhereSQL = ""
        Me.InitialDeliveryNoteSearchButton.Cfg05_OrderBySQL = ""
        Me.InitialDeliveryNoteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.InitialDeliveryNoteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDeliveryNoteSearchButton.Location = New System.Drawing.Point(249, 119)
        Me.InitialDeliveryNoteSearchButton.Name = "AlbaIniBuscar"
        Me.InitialDeliveryNoteSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.InitialDeliveryNoteSearchButton.TabIndex = 403
        Me.InitialDeliveryNoteSearchButton.TabStop = False
        Me.InitialDeliveryNoteSearchButton.Text = "..."
        Me.InitialDeliveryNoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InitialDeliveryNoteSearchButton.UseVisualStyleBackColor = True
        '
        'FinalDeliveryNoteNumber
        '
        Me.FinalDeliveryNoteNumber.Location = New System.Drawing.Point(398, 118)
        Me.FinalDeliveryNoteNumber.Name = "AlbaFin"
        Me.FinalDeliveryNoteNumber.Size = New System.Drawing.Size(98, 22)
        Me.FinalDeliveryNoteNumber.TabIndex = 402
        Me.FinalDeliveryNoteNumber.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'InitialDeliveryNoteNumber
        '
        Me.InitialDeliveryNoteNumber.Location = New System.Drawing.Point(141, 118)
        Me.InitialDeliveryNoteNumber.Name = "AlbaIni"
        Me.InitialDeliveryNoteNumber.Size = New System.Drawing.Size(98, 22)
        Me.InitialDeliveryNoteNumber.TabIndex = 401
        Me.InitialDeliveryNoteNumber.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FinalSupplierSearchButton
        '
        Me.FinalSupplierSearchButton.CausesValidation = False
        Me.FinalSupplierSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FinalSupplierSearchButton.Cfg02_TablaSQL = Nothing
        Me.FinalSupplierSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FinalSupplierSearchButton.Cfg04_WhereSQL = ""
        Me.FinalSupplierSearchButton.Cfg05_OrderBySQL = ""
        Me.FinalSupplierSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FinalSupplierSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSupplierSearchButton.Location = New System.Drawing.Point(249, 55)
        Me.FinalSupplierSearchButton.Name = "ProvFinBuscar"
        Me.FinalSupplierSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.FinalSupplierSearchButton.TabIndex = 400
        Me.FinalSupplierSearchButton.TabStop = False
        Me.FinalSupplierSearchButton.Text = "..."
        Me.FinalSupplierSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FinalSupplierSearchButton.UseVisualStyleBackColor = True
        '
        'FinalSupplierLabel
        '
        Me.FinalSupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalSupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalSupplierLabel.Cfg01_ControlEnlace = Nothing
        Me.FinalSupplierLabel.cfg02_TablaLectura = Nothing
        Me.FinalSupplierLabel.cfg03_ColumnaLectura = Nothing
        Me.FinalSupplierLabel.cfg04_ColumnaMostrar = Nothing
        Me.FinalSupplierLabel.Location = New System.Drawing.Point(297, 55)
        Me.FinalSupplierLabel.Name = "CAProveedorFin"
        Me.FinalSupplierLabel.Size = New System.Drawing.Size(404, 20)
        Me.FinalSupplierLabel.TabIndex = 399
        Me.FinalSupplierLabel.UseMnemonic = False
        '
        'InitialSupplierSearchButton
        '
        Me.InitialSupplierSearchButton.CausesValidation = False
        Me.InitialSupplierSearchButton.Cfg01_ControlEnlace = Nothing
        Me.InitialSupplierSearchButton.Cfg02_TablaSQL = Nothing
        Me.InitialSupplierSearchButton.Cfg03_ColumnasSQL = "*"
        Me.InitialSupplierSearchButton.Cfg04_WhereSQL = ""
        Me.InitialSupplierSearchButton.Cfg05_OrderBySQL = ""
        Me.InitialSupplierSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.InitialSupplierSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSupplierSearchButton.Location = New System.Drawing.Point(249, 25)
        Me.InitialSupplierSearchButton.Name = "ProvIniBuscar"
        Me.InitialSupplierSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.InitialSupplierSearchButton.TabIndex = 398
        Me.InitialSupplierSearchButton.TabStop = False
        Me.InitialSupplierSearchButton.Text = "..."
        Me.InitialSupplierSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InitialSupplierSearchButton.UseVisualStyleBackColor = True
        '
        'InitialSupplierLabel
        '
        Me.InitialSupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialSupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialSupplierLabel.Cfg01_ControlEnlace = Nothing
        Me.InitialSupplierLabel.cfg02_TablaLectura = Nothing
        Me.InitialSupplierLabel.cfg03_ColumnaLectura = Nothing
        Me.InitialSupplierLabel.cfg04_ColumnaMostrar = Nothing
        Me.InitialSupplierLabel.Location = New System.Drawing.Point(297, 25)
        Me.InitialSupplierLabel.Name = "CAProveedorIni"
        Me.InitialSupplierLabel.Size = New System.Drawing.Size(404, 20)
        Me.InitialSupplierLabel.TabIndex = 397
        Me.InitialSupplierLabel.UseMnemonic = False
        '
        'FinalSupplierNumber
        '
        Me.FinalSupplierNumber.Location = New System.Drawing.Point(141, 54)
        Me.FinalSupplierNumber.Name = "ProvFin"
        Me.FinalSupplierNumber.Size = New System.Drawing.Size(98, 22)
        Me.FinalSupplierNumber.TabIndex = 5
        Me.FinalSupplierNumber.Value = Nothing
        '
        'InitialSupplierNumber
        '
        Me.InitialSupplierNumber.Location = New System.Drawing.Point(141, 24)
        Me.InitialSupplierNumber.Name = "ProvIni"
        Me.InitialSupplierNumber.Size = New System.Drawing.Size(98, 22)
        Me.InitialSupplierNumber.TabIndex = 4
        Me.InitialSupplierNumber.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(298, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Albarán Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Albarán Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 58)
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
        Me.GroupBox1.Controls.Add(Me.SalesItemsOption)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 258)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(267, 84)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPCIONES"
        '
        'SalesItemsOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SalesItemsOption.Appearance = Appearance4
        Me.SalesItemsOption.BackColor = System.Drawing.Color.Transparent
        Me.SalesItemsOption.BloquearEdicion = False
        Me.SalesItemsOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SalesItemsOption.CheckedIndex = 0
        Me.SalesItemsOption.ItemAppearance = Appearance5
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Artículos de Venta"
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Todos"
        Me.SalesItemsOption.Items.Add(ValueListItem6)
        Me.SalesItemsOption.Items.Add(ValueListItem7)
        Me.SalesItemsOption.ItemSpacingVertical = 10
        Me.SalesItemsOption.Location = New System.Drawing.Point(21, 20)
        Me.SalesItemsOption.Name = "TellaNoEditorOption1"
        Me.SalesItemsOption.Size = New System.Drawing.Size(213, 55)
        Me.SalesItemsOption.TabIndex = 0
        Me.SalesItemsOption.Text = "Artículos de Venta"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.UnitsOption)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(289, 258)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(267, 84)
        Me.GroupBox4.TabIndex = 89
        Me.GroupBox4.TabStop = False
        '
        'UnitsOption
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.UnitsOption.Appearance = Appearance6
        Me.UnitsOption.BackColor = System.Drawing.Color.Transparent
        Me.UnitsOption.BloquearEdicion = False
        Me.UnitsOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitsOption.CheckedIndex = 0
        Me.UnitsOption.ItemAppearance = Appearance7
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Una Unidad"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Unidades Existentes en Albarán"
        Me.UnitsOption.Items.Add(ValueListItem3)
        Me.UnitsOption.Items.Add(ValueListItem4)
        Me.UnitsOption.ItemSpacingVertical = 10
        Me.UnitsOption.Location = New System.Drawing.Point(21, 20)
        Me.UnitsOption.Name = "TellaNoEditorOption2"
        Me.UnitsOption.Size = New System.Drawing.Size(213, 55)
        Me.UnitsOption.TabIndex = 0
        Me.UnitsOption.Text = "Una Unidad"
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
        Me.GroupBox6.Controls.Add(Me.ArticleTypeGroupBox)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.LabelLayoutCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 169)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(544, 83)
        Me.GroupBox6.TabIndex = 103
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'ArticleTypeGroupBox
        '
        Me.ArticleTypeGroupBox.Controls.Add(Me.ArticleTypeOption)
        Me.ArticleTypeGroupBox.Location = New System.Drawing.Point(6, 25)
        Me.ArticleTypeGroupBox.Name = "GroupBox7"
        Me.ArticleTypeGroupBox.Size = New System.Drawing.Size(261, 44)
        Me.ArticleTypeGroupBox.TabIndex = 105
        Me.ArticleTypeGroupBox.TabStop = False
        Me.ArticleTypeGroupBox.Text = "Tipo de Artículo"
        '
        'ArticleTypeOption
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArticleTypeOption.Appearance = Appearance18
        Me.ArticleTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ArticleTypeOption.BloquearEdicion = False
        Me.ArticleTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ArticleTypeOption.CheckedIndex = 0
        Me.ArticleTypeOption.ItemAppearance = Appearance19
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Artículo General"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Trazabilidad"
        Me.ArticleTypeOption.Items.Add(ValueListItem1)
        Me.ArticleTypeOption.Items.Add(ValueListItem2)
        Me.ArticleTypeOption.ItemSpacingHorizontal = 10
        Me.ArticleTypeOption.ItemSpacingVertical = 10
        Me.ArticleTypeOption.Location = New System.Drawing.Point(14, 15)
        Me.ArticleTypeOption.Name = "TellaNoEditorOptionTipoEtiqueta"
        Me.ArticleTypeOption.Size = New System.Drawing.Size(241, 24)
        Me.ArticleTypeOption.TabIndex = 2
        Me.ArticleTypeOption.Text = "Artículo General"
        Me.ArticleTypeOption.TextIndentation = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(273, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Diseño"
        '
        'LabelLayoutCombo
        '
        Me.LabelLayoutCombo.AutoEdit = False
        Me.LabelLayoutCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.LabelLayoutCombo.DataSource = Me.LabelBindingSource
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelLayoutCombo.DisplayLayout.Appearance = Appearance8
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
        Me.LabelLayoutCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LabelLayoutCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LabelLayoutCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelLayoutCombo.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelLayoutCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.LabelLayoutCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelLayoutCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.LabelLayoutCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.LabelLayoutCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelLayoutCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LabelLayoutCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.LabelLayoutCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelLayoutCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelLayoutCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelLayoutCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LabelLayoutCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.LabelLayoutCombo.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LabelLayoutCombo.DisplayLayout.Override.CellAppearance = Appearance10
        Me.LabelLayoutCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.LabelLayoutCombo.DisplayLayout.Override.CellPadding = 0
        Me.LabelLayoutCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelLayoutCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LabelLayoutCombo.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.LabelLayoutCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.LabelLayoutCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.LabelLayoutCombo.DisplayLayout.Override.RowAppearance = Appearance20
        Me.LabelLayoutCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelLayoutCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelLayoutCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelLayoutCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LabelLayoutCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance21
        Me.LabelLayoutCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LabelLayoutCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LabelLayoutCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LabelLayoutCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LabelLayoutCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LabelLayoutCombo.DisplayMember = "Descripcion"
        Me.LabelLayoutCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.LabelLayoutCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLayoutCombo.Location = New System.Drawing.Point(325, 39)
        Me.LabelLayoutCombo.Name = "UltraCombo1"
        Me.LabelLayoutCombo.Size = New System.Drawing.Size(210, 22)
        Me.LabelLayoutCombo.TabIndex = 103
        Me.LabelLayoutCombo.ValueMember = "NombreFichero"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.EmitLabelsButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(562, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(176, 175)
        Me.Panel1.TabIndex = 409
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Location = New System.Drawing.Point(7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(739, 352)
        Me.Panel2.TabIndex = 410
        '
        'LabelByDeliveryNoteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 366)
        Me.Name = "FormEtiNumAlba"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS POR NÚMERO DE ALBARÁN"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FinalDeliveryNoteNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDeliveryNoteNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSupplierNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialSupplierNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SalesItemsOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ArticleTypeGroupBox.ResumeLayout(False)
        CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelLayoutCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitLabelsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FinalDeliveryNoteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents InitialDeliveryNoteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FinalDeliveryNoteNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialDeliveryNoteNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalSupplierSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FinalSupplierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents InitialSupplierSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents InitialSupplierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FinalSupplierNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialSupplierNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SalesItemsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents SerieCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleTypeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelLayoutCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
