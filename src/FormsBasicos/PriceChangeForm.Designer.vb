<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceChangeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Departamento")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin1")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin2")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin3")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_Manual")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Coste")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.ProductGrid = New CapaUtil.TellaNoGrid()
        Me.ProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputDataSet = New CapaDatosProcesos.DsEntradaMasivaArticulos()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SearchStartButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchEndButton = New CapaUtil.TellaNoBotonClick()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.StartDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.ShowKeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DirectionOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.EndDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DirectionOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.DirectionOptionSet)
        Me.PanelPie.Controls.Add(Me.ShowKeyboardButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.RefreshButton)
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 654)
        Me.PanelPie.Size = New System.Drawing.Size(1011, 54)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.ProductGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(1011, 708)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProductGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TouchKeyboard, 0)
        '
        'ProductGrid
        '
        Me.ProductGrid.ArribaAbajo = False
        Me.ProductGrid.AsignarLayoutEdicion = True
        Me.ProductGrid.AsignarLayoutLectura = False
        Me.ProductGrid.BloquearEdicion = False
        Me.ProductGrid.DataSource = Me.ProductBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.ProductGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ProductGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ProductGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ProductGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ProductGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ProductGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.ProductGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ProductGrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductGrid.Location = New System.Drawing.Point(5, 66)
        Me.ProductGrid.Name = "UG"
        Me.ProductGrid.Size = New System.Drawing.Size(1000, 319)
        Me.ProductGrid.TabIndex = 73
        '
        'ProductBindingSource
        '
        Me.ProductBindingSource.DataMember = "Articulos"
        Me.ProductBindingSource.DataSource = Me.InputDataSet
        '
        'InputDataSet
        '
        Me.InputDataSet.DataSetName = "DsEntradaMasivaArticulos"
        Me.InputDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SearchStartButton)
        Me.Panel2.Controls.Add(Me.SearchEndButton)
        Me.Panel2.Controls.Add(Me.LoadButton)
        Me.Panel2.Controls.Add(Me.EndDepartmentEditor)
        Me.Panel2.Controls.Add(Me.StartDepartmentEditor)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(5, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 55)
        Me.Panel2.TabIndex = 74
        '
        'SearchStartButton
        '
        Me.SearchStartButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartButton.CausesValidation = False
        Me.SearchStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartButton.Location = New System.Drawing.Point(387, 15)
        Me.SearchStartButton.Name = "BuscarDeparIni"
        Me.SearchStartButton.Size = New System.Drawing.Size(47, 23)
        Me.SearchStartButton.TabIndex = 464
        Me.SearchStartButton.TabStop = False
        Me.SearchStartButton.Text = ". . ."
        Me.SearchStartButton.UseVisualStyleBackColor = False
        '
        'SearchEndButton
        '
        Me.SearchEndButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndButton.CausesValidation = False
        Me.SearchEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndButton.Location = New System.Drawing.Point(689, 15)
        Me.SearchEndButton.Name = "BuscarDeparFin"
        Me.SearchEndButton.Size = New System.Drawing.Size(47, 23)
        Me.SearchEndButton.TabIndex = 463
        Me.SearchEndButton.TabStop = False
        Me.SearchEndButton.Text = ". . ."
        Me.SearchEndButton.UseVisualStyleBackColor = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(759, 14)
        Me.LoadButton.Name = "TellaNoBotonSinFoco2"
        Me.LoadButton.Size = New System.Drawing.Size(108, 25)
        Me.LoadButton.TabIndex = 98
        Me.LoadButton.TabStop = False
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'EndDepartmentEditor
        '
        Me.EndDepartmentEditor.AutoSize = False
        Me.EndDepartmentEditor.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDepartmentEditor.Location = New System.Drawing.Point(577, 15)
        Me.EndDepartmentEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.EndDepartmentEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EndDepartmentEditor.Name = "Deparfin"
        Me.EndDepartmentEditor.Size = New System.Drawing.Size(106, 23)
        Me.EndDepartmentEditor.TabIndex = 67
        Me.EndDepartmentEditor.Value = Nothing
        '
        'StartDepartmentEditor
        '
        Me.StartDepartmentEditor.AutoSize = False
        Me.StartDepartmentEditor.Location = New System.Drawing.Point(275, 15)
        Me.StartDepartmentEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.StartDepartmentEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.StartDepartmentEditor.Name = "Deparini"
        Me.StartDepartmentEditor.Size = New System.Drawing.Size(106, 23)
        Me.StartDepartmentEditor.TabIndex = 65
        Me.StartDepartmentEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(132, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 23)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Departamento Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(444, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 23)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Departamento Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance12
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(358, 9)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance12
        Me.HelpButton.Size = New System.Drawing.Size(131, 34)
        Me.HelpButton.TabIndex = 94
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance13
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(678, 9)
        Me.ClearScreenButton.Name = "btn_borrar_pantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance13
        Me.ClearScreenButton.Size = New System.Drawing.Size(131, 34)
        Me.ClearScreenButton.TabIndex = 95
        Me.ClearScreenButton.Text = "Borrar Pantalla"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance14
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(843, 9)
        Me.RefreshButton.Name = "btn_actualizar"
        Me.RefreshButton.PressedAppearance = Appearance14
        Me.RefreshButton.Size = New System.Drawing.Size(131, 34)
        Me.RefreshButton.TabIndex = 96
        Me.RefreshButton.Text = "Actualizar"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance15
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(196, 9)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance15
        Me.ExitButton.Size = New System.Drawing.Size(131, 34)
        Me.ExitButton.TabIndex = 97
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(5, 391)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(1003, 260)
        Me.TouchKeyboard.TabIndex = 75
        Me.TouchKeyboard.Visible = False
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'ShowKeyboardButton
        '
        Me.ShowKeyboardButton.Appearance = Appearance16
        Me.ShowKeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowKeyboardButton.ConHover = True
        Me.ShowKeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowKeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowKeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ShowKeyboardButton.Image = Nothing
        Me.ShowKeyboardButton.Location = New System.Drawing.Point(517, 9)
        Me.ShowKeyboardButton.Name = "btn_MostrarTeclado"
        Me.ShowKeyboardButton.PressedAppearance = Appearance16
        Me.ShowKeyboardButton.Size = New System.Drawing.Size(131, 34)
        Me.ShowKeyboardButton.TabIndex = 98
        Me.ShowKeyboardButton.Text = "Mostrar Teclado"
        Me.ShowKeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowKeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'DirectionOptionSet
        '
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.DirectionOptionSet.Appearance = Appearance17
        Me.DirectionOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.DirectionOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DirectionOptionSet.CheckedIndex = 0
        Appearance18.ForeColor = System.Drawing.Color.White
        Me.DirectionOptionSet.ItemAppearance = Appearance18
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Izquierda-Derecha"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Arriba-Abajo"
        Me.DirectionOptionSet.Items.Add(ValueListItem1)
        Me.DirectionOptionSet.Items.Add(ValueListItem2)
        Me.DirectionOptionSet.Location = New System.Drawing.Point(20, 9)
        Me.DirectionOptionSet.Name = "Opcion"
        Me.DirectionOptionSet.Size = New System.Drawing.Size(155, 35)
        Me.DirectionOptionSet.TabIndex = 99
        Me.DirectionOptionSet.Text = "Izquierda-Derecha"
        '
        'PriceChangeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 708)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormModificacionPreciosTPV"
        Me.Text = "MODIFICACIÓN PRECIOS "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.EndDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DirectionOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProductGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InputDataSet As CapaDatosProcesos.DsEntradaMasivaArticulos
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EndDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchStartButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchEndButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents ShowKeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DirectionOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
End Class
