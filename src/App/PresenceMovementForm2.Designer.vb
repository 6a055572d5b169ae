<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PresenceMovementForm2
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
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Empleado = New CapaUtil.TellaNoLabelFormat()
        Me.AddButton = New CapaUtil.TellaNoBotonClick()
        Me.ReasonCodeEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ReasonSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Motivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BuscarEmpleado = New CapaUtil.TellaNoBotonClick()
        Me.EmployeeNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EndDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StartDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MainGrid = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExistingGrid = New CapaUtil.TellaNoGrid()
        Me.ExistingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PresenceDataSet = New CapaDatos.DsControlPresencia()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ReasonCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ExistingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresenceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ClearButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 635)
        Me.PanelPie.Size = New System.Drawing.Size(834, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(834, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Empleado)
        Me.GroupBox1.Controls.Add(Me.AddButton)
        Me.GroupBox1.Controls.Add(Me.ReasonCodeEditor)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.FechaInicial)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ReasonSearchButton)
        Me.GroupBox1.Controls.Add(Me.Motivo)
        Me.GroupBox1.Controls.Add(Me.BuscarEmpleado)
        Me.GroupBox1.Controls.Add(Me.EmployeeNameLabel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.EndDateSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.StartDateSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(801, 189)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        '
        'Empleado
        '
        Me.Empleado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Empleado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Empleado.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Empleado.Location = New System.Drawing.Point(146, 29)
        Me.Empleado.Name = "Empleado"
        Me.Empleado.Size = New System.Drawing.Size(62, 22)
        Me.Empleado.TabIndex = 131
        Me.Empleado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Empleado.Value = Nothing
        Me.Empleado.VerFechaLimite = New Date(0L)
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.Transparent
        Me.AddButton.CausesValidation = False
        Me.AddButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(625, 147)
        Me.AddButton.Name = "BtnAnyadir"
        Me.AddButton.Size = New System.Drawing.Size(144, 29)
        Me.AddButton.TabIndex = 130
        Me.AddButton.TabStop = False
        Me.AddButton.Text = "Añadir"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'ReasonCodeEditor
        '
        Me.ReasonCodeEditor.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReasonCodeEditor.Location = New System.Drawing.Point(146, 113)
        Me.ReasonCodeEditor.MaxLength = 6
        Me.ReasonCodeEditor.Name = "CodigoMotivo"
        Me.ReasonCodeEditor.Size = New System.Drawing.Size(47, 22)
        Me.ReasonCodeEditor.TabIndex = 129
        '
        'EndDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance1
        Me.EndDateEditor.DataFilter = FiltroGridFecha1
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.EndDateEditor.Location = New System.Drawing.Point(485, 83)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 128
        '
        'FechaInicial
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicial.Appearance = Appearance2
        Me.FechaInicial.DataFilter = FiltroGridFecha2
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.FechaInicial.Location = New System.Drawing.Point(146, 84)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(98, 22)
        Me.FechaInicial.TabIndex = 127
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 23)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Motivo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReasonSearchButton
        '
        Me.ReasonSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ReasonSearchButton.CausesValidation = False
        Me.ReasonSearchButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReasonSearchButton.Location = New System.Drawing.Point(199, 112)
        Me.ReasonSearchButton.Name = "BuscarMotivo"
        Me.ReasonSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.ReasonSearchButton.TabIndex = 124
        Me.ReasonSearchButton.TabStop = False
        Me.ReasonSearchButton.Text = ". . ."
        Me.ReasonSearchButton.UseVisualStyleBackColor = True
        '
        'Motivo
        '
        Me.Motivo.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motivo.Location = New System.Drawing.Point(251, 113)
        Me.Motivo.MaxLength = 40
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(518, 22)
        Me.Motivo.TabIndex = 123
        '
        'BuscarEmpleado
        '
        Me.BuscarEmpleado.BackColor = System.Drawing.Color.Transparent
        Me.BuscarEmpleado.CausesValidation = False
        Me.BuscarEmpleado.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarEmpleado.Location = New System.Drawing.Point(214, 29)
        Me.BuscarEmpleado.Name = "BuscarEmpleado"
        Me.BuscarEmpleado.Size = New System.Drawing.Size(45, 22)
        Me.BuscarEmpleado.TabIndex = 121
        Me.BuscarEmpleado.TabStop = False
        Me.BuscarEmpleado.Text = ". . ."
        Me.BuscarEmpleado.UseVisualStyleBackColor = True
        '
        'EmployeeNameLabel
        '
        Me.EmployeeNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmployeeNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeNameLabel.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeNameLabel.Location = New System.Drawing.Point(266, 29)
        Me.EmployeeNameLabel.Name = "NombreEmpleado"
        Me.EmployeeNameLabel.Size = New System.Drawing.Size(503, 22)
        Me.EmployeeNameLabel.TabIndex = 120
        Me.EmployeeNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmployeeNameLabel.Value = Nothing
        Me.EmployeeNameLabel.VerFechaLimite = New Date(0L)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(33, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 22)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "Empleado"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateSearchButton
        '
        Me.EndDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateSearchButton.CausesValidation = False
        Me.EndDateSearchButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSearchButton.Location = New System.Drawing.Point(592, 82)
        Me.EndDateSearchButton.Name = "BuscarFechaFinal"
        Me.EndDateSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.EndDateSearchButton.TabIndex = 118
        Me.EndDateSearchButton.TabStop = False
        Me.EndDateSearchButton.Text = ". . ."
        Me.EndDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(389, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 23)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateSearchButton
        '
        Me.StartDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateSearchButton.CausesValidation = False
        Me.StartDateSearchButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSearchButton.Location = New System.Drawing.Point(251, 82)
        Me.StartDateSearchButton.Name = "BuscarFechaInicial"
        Me.StartDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateSearchButton.TabIndex = 116
        Me.StartDateSearchButton.TabStop = False
        Me.StartDateSearchButton.Text = ". . ."
        Me.StartDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 23)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(33, 11)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(144, 43)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(226, 11)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(144, 42)
        Me.HelpButton.TabIndex = 3
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance5
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(622, 11)
        Me.SaveButton.Name = "btnActualizar"
        Me.SaveButton.PressedAppearance = Appearance5
        Me.SaveButton.Size = New System.Drawing.Size(144, 43)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Grabar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MainGrid
        '
        Me.MainGrid.ArribaAbajo = False
        Me.MainGrid.AsignarLayoutEdicion = False
        Me.MainGrid.AsignarLayoutLectura = True
        Me.MainGrid.BloquearEdicion = False
        Me.MainGrid.DataSource = Me.GridBindingSource
        Me.MainGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.[Free]
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.BackColor2 = System.Drawing.Color.SlateGray
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Me.MainGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MainGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.MainGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Me.MainGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Me.MainGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance10.BackColor = System.Drawing.Color.SlateGray
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9!
        Appearance10.ForeColor = System.Drawing.Color.White
        Me.MainGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance10
        Me.MainGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainGrid.Location = New System.Drawing.Point(8, 197)
        Me.MainGrid.Name = "Grid"
        Me.MainGrid.Size = New System.Drawing.Size(801, 261)
        Me.MainGrid.TabIndex = 69
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ExistingGrid)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.MainGrid)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(822, 626)
        Me.Panel1.TabIndex = 70
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(7, 461)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 23)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Movimientos Existentes...."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExistingGrid
        '
        Me.ExistingGrid.ArribaAbajo = False
        Me.ExistingGrid.AsignarLayoutEdicion = False
        Me.ExistingGrid.AsignarLayoutLectura = True
        Me.ExistingGrid.BloquearEdicion = False
        Me.ExistingGrid.DataSource = Me.ExistingBindingSource
        Me.ExistingGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.[Free]
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.BackColor2 = System.Drawing.Color.SlateGray
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9!
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ExistingGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.ExistingGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ExistingGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.ExistingGrid.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Me.ExistingGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Me.ExistingGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance15.BackColor = System.Drawing.Color.SlateGray
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9!
        Appearance15.ForeColor = System.Drawing.Color.White
        Me.ExistingGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance15
        Me.ExistingGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExistingGrid.Location = New System.Drawing.Point(8, 487)
        Me.ExistingGrid.Name = "GridExistentes"
        Me.ExistingGrid.Size = New System.Drawing.Size(801, 132)
        Me.ExistingGrid.TabIndex = 70
        '
        'ExistingBindingSource
        '
        Me.ExistingBindingSource.DataMember = "Control_Presencia"
        Me.ExistingBindingSource.DataSource = Me.PresenceDataSet
        '
        'PresenceDataSet
        '
        Me.PresenceDataSet.DataSetName = "DsControlPresencia"
        Me.PresenceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "Control_Presencia"
        Me.GridBindingSource.DataSource = Me.PresenceDataSet
        '
        'ClearButton
        '
        Me.ClearButton.Appearance = Appearance16
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(425, 11)
        Me.ClearButton.Name = "BtnBorrar"
        Me.ClearButton.PressedAppearance = Appearance16
        Me.ClearButton.Size = New System.Drawing.Size(144, 42)
        Me.ClearButton.TabIndex = 5
        Me.ClearButton.Text = "Borrar Pantalla"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PresenceMovementForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCrearMovimientosControlPresencia"
        Me.ShowInTaskbar = False
        Me.Text = "Crear Movimiento Control de Presencia"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ReasonCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ExistingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresenceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReasonCodeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ReasonSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Motivo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BuscarEmpleado As CapaUtil.TellaNoBotonClick
    Friend WithEvents EmployeeNameLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StartDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PresenceDataSet As CapaDatos.DsControlPresencia
    Friend WithEvents AddButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Empleado As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExistingGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ExistingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
End Class
