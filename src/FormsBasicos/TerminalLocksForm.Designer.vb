<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalLocksForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Motivo = New CapaUtil.TellaNoEditorTexto()
        Me.Domingo = New CapaUtil.TellaNoEditorCheck()
        Me.Sabado = New CapaUtil.TellaNoEditorCheck()
        Me.Viernes = New CapaUtil.TellaNoEditorCheck()
        Me.Jueves = New CapaUtil.TellaNoEditorCheck()
        Me.Miercoles = New CapaUtil.TellaNoEditorCheck()
        Me.Martes = New CapaUtil.TellaNoEditorCheck()
        Me.Lunes = New CapaUtil.TellaNoEditorCheck()
        Me.EndDateSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CreateLinesButton = New CapaUtil.TellaNoBotonMto()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Calendar = New CapaUtil.TellaNoCalendario()
        Me.Grid_Lineas = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTerminales = New CapaDatos.DsTerminales()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumDias_AbrirCaja = New CapaUtil.TellaNoEditorNumerico()
        Me.BloquearAperturaSiDiasSuperiores = New CapaUtil.TellaNoEditorCheck()
        Me.TerminalDescriptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.TerminalSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.CopyLocksButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumDias_AbrirCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.Calendar)
        Me.UltraTabPageControl1.Controls.Add(Me.Grid_Lineas)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(963, 510)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Motivo)
        Me.GroupBox1.Controls.Add(Me.Domingo)
        Me.GroupBox1.Controls.Add(Me.Sabado)
        Me.GroupBox1.Controls.Add(Me.Viernes)
        Me.GroupBox1.Controls.Add(Me.Jueves)
        Me.GroupBox1.Controls.Add(Me.Miercoles)
        Me.GroupBox1.Controls.Add(Me.Martes)
        Me.GroupBox1.Controls.Add(Me.Lunes)
        Me.GroupBox1.Controls.Add(Me.EndDateSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CreateLinesButton)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.StartDateEditor)
        Me.GroupBox1.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(493, 302)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 195)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Utilidades"
        '
        'Motivo
        '
        Me.Motivo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motivo.Location = New System.Drawing.Point(114, 63)
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(336, 22)
        Me.Motivo.TabIndex = 477
        '
        'Domingo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Domingo.Appearance = Appearance1
        Me.Domingo.BackColor = System.Drawing.Color.Transparent
        Me.Domingo.BitAsociado = 0
        Me.Domingo.BloquearEdicion = False
        Me.Domingo.Location = New System.Drawing.Point(171, 147)
        Me.Domingo.Name = "Domingo"
        Me.Domingo.Size = New System.Drawing.Size(88, 18)
        Me.Domingo.TabIndex = 476
        Me.Domingo.Text = "Domingo"
        '
        'Sabado
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Sabado.Appearance = Appearance2
        Me.Sabado.BackColor = System.Drawing.Color.Transparent
        Me.Sabado.BitAsociado = 0
        Me.Sabado.BloquearEdicion = False
        Me.Sabado.Location = New System.Drawing.Point(171, 123)
        Me.Sabado.Name = "Sabado"
        Me.Sabado.Size = New System.Drawing.Size(88, 18)
        Me.Sabado.TabIndex = 475
        Me.Sabado.Text = "Sábado"
        '
        'Viernes
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Viernes.Appearance = Appearance3
        Me.Viernes.BackColor = System.Drawing.Color.Transparent
        Me.Viernes.BitAsociado = 0
        Me.Viernes.BloquearEdicion = False
        Me.Viernes.Location = New System.Drawing.Point(171, 99)
        Me.Viernes.Name = "Viernes"
        Me.Viernes.Size = New System.Drawing.Size(88, 18)
        Me.Viernes.TabIndex = 474
        Me.Viernes.Text = "Viernes"
        '
        'Jueves
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Jueves.Appearance = Appearance4
        Me.Jueves.BackColor = System.Drawing.Color.Transparent
        Me.Jueves.BitAsociado = 0
        Me.Jueves.BloquearEdicion = False
        Me.Jueves.Location = New System.Drawing.Point(29, 171)
        Me.Jueves.Name = "Jueves"
        Me.Jueves.Size = New System.Drawing.Size(88, 18)
        Me.Jueves.TabIndex = 473
        Me.Jueves.Text = "Jueves"
        '
        'Miercoles
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Miercoles.Appearance = Appearance5
        Me.Miercoles.BackColor = System.Drawing.Color.Transparent
        Me.Miercoles.BitAsociado = 0
        Me.Miercoles.BloquearEdicion = False
        Me.Miercoles.Location = New System.Drawing.Point(29, 147)
        Me.Miercoles.Name = "Miercoles"
        Me.Miercoles.Size = New System.Drawing.Size(88, 18)
        Me.Miercoles.TabIndex = 472
        Me.Miercoles.Text = "Miercoles"
        '
        'Martes
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Martes.Appearance = Appearance6
        Me.Martes.BackColor = System.Drawing.Color.Transparent
        Me.Martes.BitAsociado = 0
        Me.Martes.BloquearEdicion = False
        Me.Martes.Location = New System.Drawing.Point(29, 123)
        Me.Martes.Name = "Martes"
        Me.Martes.Size = New System.Drawing.Size(88, 18)
        Me.Martes.TabIndex = 471
        Me.Martes.Text = "Martes"
        '
        'Lunes
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Lunes.Appearance = Appearance7
        Me.Lunes.BackColor = System.Drawing.Color.Transparent
        Me.Lunes.BitAsociado = 0
        Me.Lunes.BloquearEdicion = False
        Me.Lunes.Location = New System.Drawing.Point(29, 99)
        Me.Lunes.Name = "Lunes"
        Me.Lunes.Size = New System.Drawing.Size(88, 18)
        Me.Lunes.TabIndex = 470
        Me.Lunes.Text = "Lunes"
        '
        'EndDateSearchButton
        '
        Me.EndDateSearchButton.CausesValidation = False
        Me.EndDateSearchButton.Cfg01_ControlEnlace = Nothing
        Me.EndDateSearchButton.Cfg02_TablaSQL = Nothing
        Me.EndDateSearchButton.Cfg03_ColumnasSQL = "*"
        Me.EndDateSearchButton.Cfg04_WhereSQL = ""
        Me.EndDateSearchButton.Cfg05_OrderBySQL = ""
        Me.EndDateSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EndDateSearchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSearchButton.Image = My.Resources.Resources.yqn
        Me.EndDateSearchButton.Location = New System.Drawing.Point(428, 22)
        Me.EndDateSearchButton.Name = "TellaNoBotonBuscador1"
        Me.EndDateSearchButton.Size = New System.Drawing.Size(22, 22)
        Me.EndDateSearchButton.TabIndex = 469
        Me.EndDateSearchButton.TabStop = False
        Me.EndDateSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Image = My.Resources.Resources.yqn
        Me.CodigoBuscar.Location = New System.Drawing.Point(212, 22)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(22, 22)
        Me.CodigoBuscar.TabIndex = 468
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 15)
        Me.Label1.TabIndex = 467
        Me.Label1.Text = "Motivo"
        '
        'CreateLinesButton
        '
        Me.CreateLinesButton.CausesValidation = False
        Me.CreateLinesButton.Cfg01_ControlEnlace = Nothing
        Me.CreateLinesButton.Cfg02_FormMto = Nothing
        Me.CreateLinesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateLinesButton.Location = New System.Drawing.Point(339, 140)
        Me.CreateLinesButton.Name = "CrearLineas"
        Me.CreateLinesButton.Size = New System.Drawing.Size(101, 26)
        Me.CreateLinesButton.TabIndex = 463
        Me.CreateLinesButton.TabStop = False
        Me.CreateLinesButton.Text = "Crear Líneas"
        Me.CreateLinesButton.UseVisualStyleBackColor = True
        '
        'EndDateEditor
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance8
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha1
        Me.EndDateEditor.DateTime = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(330, 22)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.EndDateEditor.TabIndex = 82
        Me.EndDateEditor.Value = Nothing
        '
        'StartDateEditor
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance9
        Me.StartDateEditor.DataFilter = ZFiltroGridFecha2
        Me.StartDateEditor.DateTime = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(114, 22)
        Me.StartDateEditor.Name = "FechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.StartDateEditor.TabIndex = 81
        Me.StartDateEditor.Value = Nothing
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(242, 26)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(70, 15)
        Me.DescripcionLabel.TabIndex = 80
        Me.DescripcionLabel.Text = "Fecha Final"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(26, 26)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(77, 15)
        Me.CodigoLabel.TabIndex = 79
        Me.CodigoLabel.Text = "Fecha Inicial"
        '
        'Calendar
        '
        Me.Calendar.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Calendar.ColorBorde = System.Drawing.Color.FromArgb(144, 140, 130)
        Me.Calendar.ColorCabecera = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Calendar.ColorDegradado1 = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.Calendar.ColorDegradado2 = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.Calendar.ColorDiaImpropio = System.Drawing.Color.FromArgb(255, 216, 138)
        Me.Calendar.ColorDiaPropio = System.Drawing.Color.FromArgb(60, 60, 60)
        Me.Calendar.ColorDiaSeleccionado = System.Drawing.Color.PaleTurquoise
        Me.Calendar.ColorPie = System.Drawing.Color.FromArgb(60, 60, 60)
        Me.Calendar.FontCabecera = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.FontDias = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.FontPie = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.Location = New System.Drawing.Point(493, 20)
        Me.Calendar.Name = "Kalendario"
        Me.Calendar.Size = New System.Drawing.Size(462, 257)
        Me.Calendar.TabIndex = 86
        Me.Calendar.TamanyoBordeDiaHoy = 3
        Me.Calendar.TamanyoCabecera = 50
        Me.Calendar.TamanyoPie = 30
        Me.Calendar.Text = "TellaNoCalendario1"
        '
        'Grid_Lineas
        '
        Me.Grid_Lineas.ArribaAbajo = False
        Me.Grid_Lineas.AsignarLayoutEdicion = False
        Me.Grid_Lineas.AsignarLayoutLectura = False
        Me.Grid_Lineas.BloquearEdicion = False
        Me.Grid_Lineas.DataSource = Me.LinesBindingSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.Grid_Lineas.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.Grid_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.Grid_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.Grid_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.Grid_Lineas.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.Grid_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook1.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook1.TrackAppearance = Appearance19
        Me.Grid_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid_Lineas.Location = New System.Drawing.Point(11, 20)
        Me.Grid_Lineas.Name = "Grid_Lineas"
        Me.Grid_Lineas.Size = New System.Drawing.Size(473, 477)
        Me.Grid_Lineas.TabIndex = 85
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "PK_TerminalesbloqueosAperturaCaja_Terminales"
        Me.LinesBindingSource.DataSource = Me.TerminalBindingSource
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminales"
        Me.TerminalBindingSource.DataSource = Me.DsTerminales
        '
        'DsTerminales
        '
        Me.DsTerminales.DataSetName = "DsTerminales"
        Me.DsTerminales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(210, 13)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(64, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'TabControl
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance20
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.ClientAreaAppearance = Appearance22
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(9, 132)
        Me.TabControl.Name = "utb_fastfood"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(967, 536)
        Me.TabControl.TabIndex = 52
        UltraTab1.Key = "Datos_generales"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(963, 510)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.NumDias_AbrirCaja)
        Me.Panel1.Controls.Add(Me.BloquearAperturaSiDiasSuperiores)
        Me.Panel1.Controls.Add(Me.TerminalDescriptionLabel)
        Me.Panel1.Controls.Add(Me.TerminalSearchButton)
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Location = New System.Drawing.Point(9, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(964, 75)
        Me.Panel1.TabIndex = 53
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(569, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 15)
        Me.Label2.TabIndex = 473
        Me.Label2.Text = "dias según la fecha del sistema"
        '
        'NumDias_AbrirCaja
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.FontData.BoldAsString = "False"
        Appearance23.FontData.SizeInPoints = 8.0!
        Me.NumDias_AbrirCaja.Appearance = Appearance23
        Me.NumDias_AbrirCaja.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalBindingSource, "NumDias_AbrirCaja", True))
        Me.NumDias_AbrirCaja.Location = New System.Drawing.Point(521, 43)
        Me.NumDias_AbrirCaja.Name = "NumDias_AbrirCaja"
        Me.NumDias_AbrirCaja.Size = New System.Drawing.Size(42, 21)
        Me.NumDias_AbrirCaja.TabIndex = 472
        Me.NumDias_AbrirCaja.Value = 0
        '
        'BloquearAperturaSiDiasSuperiores
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.BloquearAperturaSiDiasSuperiores.Appearance = Appearance24
        Me.BloquearAperturaSiDiasSuperiores.BackColor = System.Drawing.Color.Transparent
        Me.BloquearAperturaSiDiasSuperiores.BitAsociado = 0
        Me.BloquearAperturaSiDiasSuperiores.BloquearEdicion = False
        Me.BloquearAperturaSiDiasSuperiores.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "BloquearAperturaSiDiasSuperiores", True))
        Me.BloquearAperturaSiDiasSuperiores.Location = New System.Drawing.Point(148, 45)
        Me.BloquearAperturaSiDiasSuperiores.Name = "BloquearAperturaSiDiasSuperiores"
        Me.BloquearAperturaSiDiasSuperiores.Size = New System.Drawing.Size(367, 18)
        Me.BloquearAperturaSiDiasSuperiores.TabIndex = 471
        Me.BloquearAperturaSiDiasSuperiores.Text = "Pedir confirmación para la apertura de caja si se superan "
        '
        'TerminalDescriptionLabel
        '
        Me.TerminalDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.TerminalDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalDescriptionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TerminalBindingSource, "Descripcion", True))
        Me.TerminalDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalDescriptionLabel.Location = New System.Drawing.Point(420, 14)
        Me.TerminalDescriptionLabel.Name = "DescripcionTerminal"
        Me.TerminalDescriptionLabel.Size = New System.Drawing.Size(405, 20)
        Me.TerminalDescriptionLabel.TabIndex = 1
        Me.TerminalDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalDescriptionLabel.UseMnemonic = False
        '
        'TerminalSearchButton
        '
        Me.TerminalSearchButton.CausesValidation = False
        Me.TerminalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TerminalSearchButton.Cfg02_TablaSQL = Nothing
        Me.TerminalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TerminalSearchButton.Cfg04_WhereSQL = ""
        Me.TerminalSearchButton.Cfg05_OrderBySQL = ""
        Me.TerminalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TerminalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButton.Location = New System.Drawing.Point(280, 13)
        Me.TerminalSearchButton.Name = "BuscarTerminal"
        Me.TerminalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.TerminalSearchButton.TabIndex = 85
        Me.TerminalSearchButton.TabStop = False
        Me.TerminalSearchButton.Text = "..."
        Me.TerminalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalSearchButton.UseVisualStyleBackColor = True
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(339, 16)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(145, 16)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(56, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Terminal"
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyLocksButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(988, 25)
        Me.BottomToolStrip.TabIndex = 54
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'CopyLocksButton
        '
        Me.CopyLocksButton.Image = My.Resources.Resources.ypy
        Me.CopyLocksButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyLocksButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyLocksButton.Name = "CopiarBloqueos"
        Me.CopyLocksButton.Size = New System.Drawing.Size(193, 22)
        Me.CopyLocksButton.Text = "Copiar Configuración Bloqueos"
        '
        'TerminalLocksForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.Name = "FormTerminalesBloqueosAperturaCaja"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumDias_AbrirCaja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid_Lineas As CapaUtil.TellaNoGrid
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Calendar As CapaUtil.TellaNoCalendario
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents CreateLinesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Domingo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Sabado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Viernes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Jueves As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Miercoles As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Martes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Lunes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTerminales As CapaDatos.DsTerminales
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TerminalDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Motivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents CopyLocksButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BloquearAperturaSiDiasSuperiores As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label2 As Label
    Friend WithEvents NumDias_AbrirCaja As CapaUtil.TellaNoEditorNumerico
End Class
