<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesNoteLabelForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmitLabelsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalesNoteSelectionGroup = New System.Windows.Forms.GroupBox()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.SerieCaption = New System.Windows.Forms.Label()
        Me.FinalNoteSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.InitialNoteSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FinalNoteNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialNoteNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalNoteLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelsPerNoteGroup = New System.Windows.Forms.GroupBox()
        Me.UnitTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDesignGroup = New System.Windows.Forms.GroupBox()
        Me.ItemTypeGroup = New System.Windows.Forms.GroupBox()
        Me.LabelTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelDesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SalesNoteSelectionGroup.SuspendLayout()
        CType(Me.FinalNoteNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialNoteNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelsPerNoteGroup.SuspendLayout()
        CType(Me.UnitTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelDesignGroup.SuspendLayout()
        Me.ItemTypeGroup.SuspendLayout()
        CType(Me.LabelTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.EmitLabelsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 274)
        Me.PanelPie.Size = New System.Drawing.Size(705, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(705, 343)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(395, 8)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(151, 50)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitLabelsButton
        '
        Me.EmitLabelsButton.Appearance = Appearance2
        Me.EmitLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitLabelsButton.ConHover = True
        Me.EmitLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.EmitLabelsButton.Image = Nothing
        Me.EmitLabelsButton.Location = New System.Drawing.Point(157, 8)
        Me.EmitLabelsButton.Name = "btnEmitirEtiquetas"
        Me.EmitLabelsButton.PressedAppearance = Appearance2
        Me.EmitLabelsButton.Size = New System.Drawing.Size(151, 50)
        Me.EmitLabelsButton.TabIndex = 3
        Me.EmitLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.EmitLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitLabelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'SalesNoteSelectionGroup
        '
        Me.SalesNoteSelectionGroup.Controls.Add(Me.BuscarSerie)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.lblSerie)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.SerieCaption)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.FinalNoteSearchButton)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.InitialNoteSearchButton)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.FinalNoteNumeric)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.InitialNoteNumeric)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.FinalNoteLabel)
        Me.SalesNoteSelectionGroup.Controls.Add(Me.Label4)
        Me.SalesNoteSelectionGroup.Location = New System.Drawing.Point(12, 9)
        Me.SalesNoteSelectionGroup.Name = "GroupBoxSeleccionAlbaranes"
        Me.SalesNoteSelectionGroup.Size = New System.Drawing.Size(666, 104)
        Me.SalesNoteSelectionGroup.TabIndex = 85
        Me.SalesNoteSelectionGroup.TabStop = False
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(248, 22)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(30, 24)
        Me.BuscarSerie.TabIndex = 408
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.Location = New System.Drawing.Point(140, 22)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(98, 24)
        Me.lblSerie.TabIndex = 406
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerieCaption
        '
        Me.SerieCaption.AutoSize = True
        Me.SerieCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieCaption.Location = New System.Drawing.Point(17, 26)
        Me.SerieCaption.Name = "Label6"
        Me.SerieCaption.Size = New System.Drawing.Size(37, 15)
        Me.SerieCaption.TabIndex = 405
        Me.SerieCaption.Text = "Serie"
        '
        'FinalNoteSearchButton
        '
        Me.FinalNoteSearchButton.CausesValidation = False
        Me.FinalNoteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FinalNoteSearchButton.Cfg02_TablaSQL = Nothing
        Me.FinalNoteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FinalNoteSearchButton.Cfg04_WhereSQL = ""
        Me.FinalNoteSearchButton.Cfg05_OrderBySQL = ""
        Me.FinalNoteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FinalNoteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalNoteSearchButton.Location = New System.Drawing.Point(505, 56)
        Me.FinalNoteSearchButton.Name = "AlbaFinBuscar"
        Me.FinalNoteSearchButton.Size = New System.Drawing.Size(30, 26)
        Me.FinalNoteSearchButton.TabIndex = 404
        Me.FinalNoteSearchButton.TabStop = False
        Me.FinalNoteSearchButton.Text = "..."
        Me.FinalNoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FinalNoteSearchButton.UseVisualStyleBackColor = True
        '
        'InitialNoteSearchButton
        '
        Me.InitialNoteSearchButton.CausesValidation = False
        Me.InitialNoteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.InitialNoteSearchButton.Cfg02_TablaSQL = Nothing
        Me.InitialNoteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.InitialNoteSearchButton.Cfg04_WhereSQL = ""
        Me.InitialNoteSearchButton.Cfg05_OrderBySQL = ""
        Me.InitialNoteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.InitialNoteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialNoteSearchButton.Location = New System.Drawing.Point(248, 56)
        Me.InitialNoteSearchButton.Name = "AlbaIniBuscar"
        Me.InitialNoteSearchButton.Size = New System.Drawing.Size(30, 26)
        Me.InitialNoteSearchButton.TabIndex = 403
        Me.InitialNoteSearchButton.TabStop = False
        Me.InitialNoteSearchButton.Text = "..."
        Me.InitialNoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InitialNoteSearchButton.UseVisualStyleBackColor = True
        '
        'FinalNoteNumeric
        '
        Me.FinalNoteNumeric.Location = New System.Drawing.Point(397, 55)
        Me.FinalNoteNumeric.Name = "AlbaFin"
        Me.FinalNoteNumeric.Size = New System.Drawing.Size(98, 27)
        Me.FinalNoteNumeric.TabIndex = 402
        Me.FinalNoteNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'InitialNoteNumeric
        '
        Me.InitialNoteNumeric.Location = New System.Drawing.Point(140, 55)
        Me.InitialNoteNumeric.Name = "AlbaIni"
        Me.InitialNoteNumeric.Size = New System.Drawing.Size(98, 27)
        Me.InitialNoteNumeric.TabIndex = 401
        Me.InitialNoteNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FinalNoteLabel
        '
        Me.FinalNoteLabel.AutoSize = True
        Me.FinalNoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalNoteLabel.Location = New System.Drawing.Point(297, 59)
        Me.FinalNoteLabel.Name = "LabelAlbaranFinal"
        Me.FinalNoteLabel.Size = New System.Drawing.Size(80, 15)
        Me.FinalNoteLabel.TabIndex = 3
        Me.FinalNoteLabel.Text = "Albarán Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Albarán Inicial"
        '
        'LabelsPerNoteGroup
        '
        Me.LabelsPerNoteGroup.Controls.Add(Me.UnitTypeOption)
        Me.LabelsPerNoteGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelsPerNoteGroup.Location = New System.Drawing.Point(436, 136)
        Me.LabelsPerNoteGroup.Name = "GroupBoxTipoUnidades"
        Me.LabelsPerNoteGroup.Size = New System.Drawing.Size(242, 114)
        Me.LabelsPerNoteGroup.TabIndex = 89
        Me.LabelsPerNoteGroup.TabStop = False
        Me.LabelsPerNoteGroup.Text = "Etiquetas por línea de albarán"
        '
        'UnitTypeOption
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.UnitTypeOption.Appearance = Appearance3
        Me.UnitTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.UnitTypeOption.BloquearEdicion = False
        Me.UnitTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitTypeOption.CheckedIndex = 0
        Me.UnitTypeOption.ItemAppearance = Appearance4
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Una Unidad"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Unidades Existentes en Albarán"
        Me.UnitTypeOption.Items.Add(ValueListItem1)
        Me.UnitTypeOption.Items.Add(ValueListItem2)
        Me.UnitTypeOption.ItemSpacingVertical = 10
        Me.UnitTypeOption.Location = New System.Drawing.Point(6, 34)
        Me.UnitTypeOption.Name = "TellaNoEditorOptionTipoUnidades"
        Me.UnitTypeOption.Size = New System.Drawing.Size(230, 55)
        Me.UnitTypeOption.TabIndex = 0
        Me.UnitTypeOption.Text = "Una Unidad"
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
        'LabelDesignGroup
        '
        Me.LabelDesignGroup.Controls.Add(Me.ItemTypeGroup)
        Me.LabelDesignGroup.Controls.Add(Me.Label11)
        Me.LabelDesignGroup.Controls.Add(Me.LabelDesignCombo)
        Me.LabelDesignGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignGroup.Location = New System.Drawing.Point(12, 136)
        Me.LabelDesignGroup.Name = "GroupBoxDisenyoEtiqueta"
        Me.LabelDesignGroup.Size = New System.Drawing.Size(407, 114)
        Me.LabelDesignGroup.TabIndex = 103
        Me.LabelDesignGroup.TabStop = False
        Me.LabelDesignGroup.Text = "ETIQUETA"
        '
        'ItemTypeGroup
        '
        Me.ItemTypeGroup.Controls.Add(Me.LabelTypeOption)
        Me.ItemTypeGroup.Location = New System.Drawing.Point(6, 25)
        Me.ItemTypeGroup.Name = "GroupBox7"
        Me.ItemTypeGroup.Size = New System.Drawing.Size(388, 44)
        Me.ItemTypeGroup.TabIndex = 105
        Me.ItemTypeGroup.TabStop = False
        Me.ItemTypeGroup.Text = "Tipo de Artículo"
        '
        'LabelTypeOption
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.LabelTypeOption.Appearance = Appearance5
        Me.LabelTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.LabelTypeOption.BloquearEdicion = False
        Me.LabelTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.LabelTypeOption.CheckedIndex = 0
        Me.LabelTypeOption.ItemAppearance = Appearance6
        ValueListItem3.DataValue = 20
        ValueListItem3.DisplayText = "Artículo General"
        ValueListItem4.DataValue = 19
        ValueListItem4.DisplayText = "Trazabilidad"
        Me.LabelTypeOption.Items.Add(ValueListItem3)
        Me.LabelTypeOption.Items.Add(ValueListItem4)
        Me.LabelTypeOption.ItemSpacingHorizontal = 10
        Me.LabelTypeOption.ItemSpacingVertical = 10
        Me.LabelTypeOption.Location = New System.Drawing.Point(14, 15)
        Me.LabelTypeOption.Name = "TellaNoEditorOptionTipoEtiqueta"
        Me.LabelTypeOption.Size = New System.Drawing.Size(241, 24)
        Me.LabelTypeOption.TabIndex = 2
        Me.LabelTypeOption.Text = "Artículo General"
        Me.LabelTypeOption.TextIndentation = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 85)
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
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelDesignCombo.DisplayLayout.Appearance = Appearance7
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
        Me.LabelDesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelDesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LabelDesignCombo.DisplayLayout.Override.CellAppearance = Appearance14
        Me.LabelDesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LabelDesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.LabelDesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance15
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Me.LabelDesignCombo.DisplayLayout.Override.RowAppearance = Appearance17
        Me.LabelDesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LabelDesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance18
        Me.LabelDesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LabelDesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LabelDesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LabelDesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LabelDesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LabelDesignCombo.DisplayMember = "Descripcion"
        Me.LabelDesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.LabelDesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignCombo.Location = New System.Drawing.Point(60, 81)
        Me.LabelDesignCombo.Name = "UltraComboDisenyoEtiqueta"
        Me.LabelDesignCombo.Size = New System.Drawing.Size(334, 22)
        Me.LabelDesignCombo.TabIndex = 103
        Me.LabelDesignCombo.ValueMember = "NombreFichero"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.SalesNoteSelectionGroup)
        Me.Panel2.Controls.Add(Me.LabelDesignGroup)
        Me.Panel2.Controls.Add(Me.LabelsPerNoteGroup)
        Me.Panel2.Location = New System.Drawing.Point(7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 258)
        Me.Panel2.TabIndex = 410
        '
        'SalesNoteLabelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 343)
        Me.Name = "FormEtiNumAlbaVenta"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS POR ALBARÁN DE VENTA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SalesNoteSelectionGroup.ResumeLayout(False)
        Me.SalesNoteSelectionGroup.PerformLayout()
        CType(Me.FinalNoteNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialNoteNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelsPerNoteGroup.ResumeLayout(False)
        CType(Me.UnitTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelDesignGroup.ResumeLayout(False)
        Me.LabelDesignGroup.PerformLayout()
        Me.ItemTypeGroup.ResumeLayout(False)
        CType(Me.LabelTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitLabelsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalesNoteSelectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FinalNoteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents InitialNoteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FinalNoteNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialNoteNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalNoteLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelsPerNoteGroup As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents SerieCaption As System.Windows.Forms.Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelDesignGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ItemTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelDesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
