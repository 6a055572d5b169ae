<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgrammedKeysForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoTeclaProgramada")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Funcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FuncionEsp")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEntrada")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LeerCalculadora")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook12 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.DeleteLineButton = New CapaUtil.TellaNoBotonSinFoco
        Me.InsertPanel = New System.Windows.Forms.Panel
        Me.LabelTexto1 = New System.Windows.Forms.Label
        Me.Texto2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBotoneraTPV = New CapaDatos.DsBotoneraTPV
        Me.Tecla = New CapaUtil.zLaTecla
        Me.LabelTexto2 = New System.Windows.Forms.Label
        Me.Texto1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.MoveLineDownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.MoveLineUpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesGrid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.DescriptionEditor = New CapaUtil.TellaNoEditorTexto
        Me.FunctionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.InsertPanel.SuspendLayout()
        CType(Me.Texto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBotoneraTPV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(919, 614)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'TellaNoBotonBorrarLinea
        '
        Me.DeleteLineButton.Appearance = Appearance57
        Me.DeleteLineButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteLineButton.ConHover = True
        Me.DeleteLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.DeleteLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.DeleteLineButton.Image = Nothing
        Me.DeleteLineButton.Location = New System.Drawing.Point(853, 354)
        Me.DeleteLineButton.Name = "TellaNoBotonBorrarLinea"
        Me.DeleteLineButton.PressedAppearance = Appearance57
        Me.DeleteLineButton.Size = New System.Drawing.Size(45, 43)
        Me.DeleteLineButton.TabIndex = 4
        Me.DeleteLineButton.Text = Nothing
        Me.DeleteLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelInsertar
        '
        Me.InsertPanel.BackColor = System.Drawing.Color.White
        Me.InsertPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsertPanel.Controls.Add(Me.LabelTexto1)
        Me.InsertPanel.Controls.Add(Me.Texto2)
        Me.InsertPanel.Controls.Add(Me.Tecla)
        Me.InsertPanel.Controls.Add(Me.LabelTexto2)
        Me.InsertPanel.Controls.Add(Me.Texto1)
        Me.InsertPanel.Location = New System.Drawing.Point(6, 58)
        Me.InsertPanel.Name = "PanelInsertar"
        Me.InsertPanel.Size = New System.Drawing.Size(892, 98)
        Me.InsertPanel.TabIndex = 1
        '
        'LabelTexto1
        '
        Me.LabelTexto1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTexto1.ForeColor = System.Drawing.Color.Black
        Me.LabelTexto1.Location = New System.Drawing.Point(289, 19)
        Me.LabelTexto1.Name = "LabelTexto1"
        Me.LabelTexto1.Size = New System.Drawing.Size(100, 21)
        Me.LabelTexto1.TabIndex = 56
        Me.LabelTexto1.Text = "Texto Línea 1"
        Me.LabelTexto1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Texto2
        '
        Me.Texto2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto2", True))
        Me.Texto2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto2.Location = New System.Drawing.Point(395, 54)
        Me.Texto2.Name = "Texto2"
        Me.Texto2.Size = New System.Drawing.Size(78, 22)
        Me.Texto2.TabIndex = 1
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "BotoneraTPV_TeclasProgramadas_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DsBotoneraTPV
        '
        'DsBotoneraTPV
        '
        Me.DsBotoneraTPV.DataSetName = "DsBotoneraTPV"
        Me.DsBotoneraTPV.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tecla
        '
        Me.Tecla.CodTeclaProgramada = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Tecla.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "Texto1", True))
        Me.Tecla.DataBindings.Add(New System.Windows.Forms.Binding("Text2", Me.HeaderBindingSource, "Texto2", True))
        Me.Tecla.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Tecla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tecla.FontAlt = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tecla.ForeColor = System.Drawing.Color.Black
        Me.Tecla.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Tecla.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Tecla.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Tecla.Location = New System.Drawing.Point(538, 16)
        Me.Tecla.Name = "Tecla"
        Me.Tecla.Size = New System.Drawing.Size(64, 64)
        Me.Tecla.TabIndex = 0
        Me.Tecla.TabStop = False
        Me.Tecla.Text = "Tecla"
        Me.Tecla.Text2 = "Program"
        '
        'LabelTexto2
        '
        Me.LabelTexto2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTexto2.ForeColor = System.Drawing.Color.Black
        Me.LabelTexto2.Location = New System.Drawing.Point(289, 54)
        Me.LabelTexto2.Name = "LabelTexto2"
        Me.LabelTexto2.Size = New System.Drawing.Size(100, 21)
        Me.LabelTexto2.TabIndex = 57
        Me.LabelTexto2.Text = "Texto Línea 2"
        Me.LabelTexto2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Texto1
        '
        Me.Texto1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto1", True))
        Me.Texto1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto1.Location = New System.Drawing.Point(395, 19)
        Me.Texto1.Name = "Texto1"
        Me.Texto1.Size = New System.Drawing.Size(78, 22)
        Me.Texto1.TabIndex = 0
        '
        'TellaNoBotonBajarLinea
        '
        Me.MoveLineDownButton.Appearance = Appearance70
        Me.MoveLineDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveLineDownButton.ConHover = True
        Me.MoveLineDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveLineDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.MoveLineDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLineDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.MoveLineDownButton.Image = Nothing
        Me.MoveLineDownButton.Location = New System.Drawing.Point(853, 421)
        Me.MoveLineDownButton.Name = "TellaNoBotonBajarLinea"
        Me.MoveLineDownButton.PressedAppearance = Appearance70
        Me.MoveLineDownButton.Size = New System.Drawing.Size(45, 43)
        Me.MoveLineDownButton.TabIndex = 3
        Me.MoveLineDownButton.Text = Nothing
        Me.MoveLineDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveLineDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'TellaNoBotonSubirLinea
        '
        Me.MoveLineUpButton.Appearance = Appearance58
        Me.MoveLineUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveLineUpButton.ConHover = True
        Me.MoveLineUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveLineUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.MoveLineUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLineUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.MoveLineUpButton.Image = Nothing
        Me.MoveLineUpButton.Location = New System.Drawing.Point(853, 287)
        Me.MoveLineUpButton.Name = "TellaNoBotonSubirLinea"
        Me.MoveLineUpButton.PressedAppearance = Appearance58
        Me.MoveLineUpButton.Size = New System.Drawing.Size(45, 43)
        Me.MoveLineUpButton.TabIndex = 2
        Me.MoveLineUpButton.Text = Nothing
        Me.MoveLineUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveLineUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'TeclasProgramadas_LineasTellaNoGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance61
        Me.LinesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 175
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 123
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 334
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 153
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 336
        UltraGridColumn6.Header.Caption = "Leer Calculadora"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 150
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance62.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.Color.White
        Appearance63.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance63
        Appearance66.BackColor = System.Drawing.Color.White
        Appearance66.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance66.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance66
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance60
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance65
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance53.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook12.Appearance = Appearance53
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook12.ThumbAppearance = Appearance67
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook12.TrackAppearance = Appearance59
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook12
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(6, 162)
        Me.LinesGrid.Name = "TeclasProgramadas_LineasTellaNoGrid"
        Me.LinesGrid.Size = New System.Drawing.Size(841, 392)
        Me.LinesGrid.TabIndex = 1
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_BotoneraTPV_TeclasProgramadas_Lineas_BotoneraTPV_TeclasProgramadas_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.Panel1.Controls.Add(Me.DescriptionEditor)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(892, 46)
        Me.Panel1.TabIndex = 0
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(180, 11)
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
        Me.CodigoLabel.Location = New System.Drawing.Point(36, 15)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Location = New System.Drawing.Point(239, 15)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 2
        Me.DescripcionLabel.Text = "Descripción"
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(93, 11)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(79, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 1
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        '
        'DescripcionTellaNoEditorTexto
        '
        Me.DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.DescriptionEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionEditor.Location = New System.Drawing.Point(345, 11)
        Me.DescriptionEditor.Name = "DescripcionTellaNoEditorTexto"
        Me.DescriptionEditor.Size = New System.Drawing.Size(458, 22)
        Me.DescriptionEditor.TabIndex = 3
        '
        'FunctionsBindingSource
        '
        Me.FunctionsBindingSource.DataMember = "FuncionesProgramadasDisponibles"
        Me.FunctionsBindingSource.DataSource = Me.DsBotoneraTPV
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DeleteLineButton)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.InsertPanel)
        Me.Panel2.Controls.Add(Me.LinesGrid)
        Me.Panel2.Controls.Add(Me.MoveLineDownButton)
        Me.Panel2.Controls.Add(Me.MoveLineUpButton)
        Me.Panel2.Location = New System.Drawing.Point(7, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(905, 559)
        Me.Panel2.TabIndex = 31
        '
        'FormTeclasTPVProgramadas
        '
        Me.ClientSize = New System.Drawing.Size(919, 614)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormTeclasTPVProgramadas"
        Me.PanelPpal.ResumeLayout(False)
        Me.InsertPanel.ResumeLayout(False)
        Me.InsertPanel.PerformLayout()
        CType(Me.Texto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBotoneraTPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MoveLineDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveLineUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InsertPanel As System.Windows.Forms.Panel
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DsBotoneraTPV As CapaDatos.DsBotoneraTPV
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FunctionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelTexto1 As System.Windows.Forms.Label
    Friend WithEvents Texto2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Tecla As CapaUtil.zLaTecla
    Friend WithEvents Texto1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents LabelTexto2 As System.Windows.Forms.Label
    Friend WithEvents DeleteLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
