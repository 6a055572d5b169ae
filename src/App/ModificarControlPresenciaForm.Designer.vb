<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModificarControlPresenciaForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Modificar_controlPresencia_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Modificar_controlPresencia", -1)
        Dim Empleado_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim Linea_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Nombre_Empleado_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empleado")
        Dim Fecha_Entrada_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrada")
        Dim Hora_Entrada_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Entrada")
        Dim Tipo_Entrada_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Entrada")
        Dim Concepto_Entrada_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Entrada")
        Dim Fecha_Salida_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Salida")
        Dim Hora_Salida_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Salida")
        Dim Tipo_Salida_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Salida")
        Dim Concepto_Salida_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Salida")
        Dim Modificado_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modificado")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PresenceGrid = New CapaUtil.TellaNoGrid
        Me.PresenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PresenceDataSet = New CapaDatos.DsControlPresencia
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.EndEmployeeLabel = New System.Windows.Forms.Label
        Me.EndDateLabel = New System.Windows.Forms.Label
        Me.StartEmployeeLabel = New System.Windows.Forms.Label
        Me.StartDateLabel = New System.Windows.Forms.Label
        Me.EndEmployeeSearchButton = New CapaUtil.TellaNoBotonClick
        Me.StartEmployeeSearchButton = New CapaUtil.TellaNoBotonClick
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.EndDateSearchButton = New CapaUtil.TellaNoBotonClick
        Me.StartDateSearchButton = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PresenceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresenceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.LoadButton)
        Me.PanelPie.Controls.Add(Me.RefreshButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 656)
        Me.PanelPie.Size = New System.Drawing.Size(1010, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.PresenceGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(1010, 725)
        Me.PanelPpal.Controls.SetChildIndex(Me.PresenceGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance1
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(424, 18)
        Me.ClearScreenButton.Name = "btn_borrar_pantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance1
        Me.ClearScreenButton.Size = New System.Drawing.Size(146, 30)
        Me.ClearScreenButton.TabIndex = 28
        Me.ClearScreenButton.Text = "LIMPIAR PANTALLA"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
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
        Me.ExitButton.Location = New System.Drawing.Point(21, 18)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(146, 30)
        Me.ExitButton.TabIndex = 27
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance106
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(842, 18)
        Me.RefreshButton.Name = "btn_actualizar"
        Me.RefreshButton.PressedAppearance = Appearance106
        Me.RefreshButton.Size = New System.Drawing.Size(146, 30)
        Me.RefreshButton.TabIndex = 26
        Me.RefreshButton.Text = "ACTUALIZAR"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance107
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(216, 18)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance107
        Me.HelpButton.Size = New System.Drawing.Size(146, 30)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance116
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(647, 18)
        Me.LoadButton.Name = "TellaNoBotonSinFoco2"
        Me.LoadButton.PressedAppearance = Appearance116
        Me.LoadButton.Size = New System.Drawing.Size(146, 30)
        Me.LoadButton.TabIndex = 27
        Me.LoadButton.Text = "CARGAR"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PresenceGrid
        '
        Me.PresenceGrid.ArribaAbajo = False
        Me.PresenceGrid.AsignarLayoutEdicion = True
        Me.PresenceGrid.AsignarLayoutLectura = False
        Me.PresenceGrid.BloquearEdicion = False
        Me.PresenceGrid.DataSource = Me.PresenceBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PresenceGrid.DisplayLayout.Appearance = Appearance2
        Empleado_Col.Header.VisiblePosition = 0
        Linea_Col.Header.VisiblePosition = 1
        Nombre_Empleado_Col.Header.VisiblePosition = 2
        Fecha_Entrada_Col.Header.VisiblePosition = 3
        Hora_Entrada_Col.Header.VisiblePosition = 4
        Tipo_Entrada_Col.Header.VisiblePosition = 5
        Concepto_Entrada_Col.Header.VisiblePosition = 6
        Fecha_Salida_Col.Header.VisiblePosition = 7
        Hora_Salida_Col.Header.VisiblePosition = 9
        Tipo_Salida_Col.Header.VisiblePosition = 8
        Concepto_Salida_Col.Header.VisiblePosition = 10
        Modificado_Col.Header.VisiblePosition = 11
        Modificar_controlPresencia_Band0.Columns.AddRange(New Object() {Empleado_Col, Linea_Col, Nombre_Empleado_Col, Fecha_Entrada_Col, Hora_Entrada_Col, Tipo_Entrada_Col, Concepto_Entrada_Col, Fecha_Salida_Col, Hora_Salida_Col, Tipo_Salida_Col, Concepto_Salida_Col, Modificado_Col})
        Me.PresenceGrid.DisplayLayout.BandsSerializer.Add(Modificar_controlPresencia_Band0)
        Me.PresenceGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PresenceGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.PresenceGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PresenceGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PresenceGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.PresenceGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PresenceGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PresenceGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance12
        Me.PresenceGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.PresenceGrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenceGrid.Location = New System.Drawing.Point(5, 71)
        Me.PresenceGrid.Name = "UG"
        Me.PresenceGrid.Size = New System.Drawing.Size(1000, 580)
        Me.PresenceGrid.TabIndex = 73
        '
        'PresenceBindingSource
        '
        Me.PresenceBindingSource.DataMember = "Modificar_controlPresencia"
        Me.PresenceBindingSource.DataSource = Me.PresenceDataSet
        '
        'PresenceDataSet
        '
        Me.PresenceDataSet.DataSetName = "DsControlPresencia"
        Me.PresenceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.EndEmployeeLabel)
        Me.Panel2.Controls.Add(Me.EndDateLabel)
        Me.Panel2.Controls.Add(Me.StartEmployeeLabel)
        Me.Panel2.Controls.Add(Me.StartDateLabel)
        Me.Panel2.Controls.Add(Me.EndEmployeeSearchButton)
        Me.Panel2.Controls.Add(Me.StartEmployeeSearchButton)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.EndDateSearchButton)
        Me.Panel2.Controls.Add(Me.StartDateSearchButton)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 59)
        Me.Panel2.TabIndex = 74
        '
        'EndEmployeeLabel
        '
        Me.EndEmployeeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndEmployeeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEmployeeLabel.Location = New System.Drawing.Point(887, 17)
        Me.EndEmployeeLabel.Name = "EmpFin"
        Me.EndEmployeeLabel.Size = New System.Drawing.Size(39, 23)
        Me.EndEmployeeLabel.TabIndex = 80
        Me.EndEmployeeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(375, 17)
        Me.EndDateLabel.Name = "Fechafin"
        Me.EndDateLabel.Size = New System.Drawing.Size(75, 23)
        Me.EndDateLabel.TabIndex = 79
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartEmployeeLabel
        '
        Me.StartEmployeeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartEmployeeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartEmployeeLabel.Location = New System.Drawing.Point(679, 17)
        Me.StartEmployeeLabel.Name = "EmpIni"
        Me.StartEmployeeLabel.Size = New System.Drawing.Size(39, 23)
        Me.StartEmployeeLabel.TabIndex = 78
        Me.StartEmployeeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(132, 17)
        Me.StartDateLabel.Name = "Fechaini"
        Me.StartDateLabel.Size = New System.Drawing.Size(75, 23)
        Me.StartDateLabel.TabIndex = 77
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EndEmployeeSearchButton
        '
        Me.EndEmployeeSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndEmployeeSearchButton.CausesValidation = False
        Me.EndEmployeeSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEmployeeSearchButton.Location = New System.Drawing.Point(932, 17)
        Me.EndEmployeeSearchButton.Name = "BuscarEmpFin"
        Me.EndEmployeeSearchButton.Size = New System.Drawing.Size(42, 23)
        Me.EndEmployeeSearchButton.TabIndex = 74
        Me.EndEmployeeSearchButton.TabStop = False
        Me.EndEmployeeSearchButton.Tag = "2"
        Me.EndEmployeeSearchButton.Text = ". . ."
        Me.EndEmployeeSearchButton.UseVisualStyleBackColor = True
        '
        'StartEmployeeSearchButton
        '
        Me.StartEmployeeSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartEmployeeSearchButton.CausesValidation = False
        Me.StartEmployeeSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartEmployeeSearchButton.Location = New System.Drawing.Point(724, 17)
        Me.StartEmployeeSearchButton.Name = "BuscarEmpIni"
        Me.StartEmployeeSearchButton.Size = New System.Drawing.Size(42, 23)
        Me.StartEmployeeSearchButton.TabIndex = 72
        Me.StartEmployeeSearchButton.TabStop = False
        Me.StartEmployeeSearchButton.Tag = "1"
        Me.StartEmployeeSearchButton.Text = ". . ."
        Me.StartEmployeeSearchButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(572, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 23)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Empleado Inicial"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(786, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 23)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Empleado Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateSearchButton
        '
        Me.EndDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateSearchButton.CausesValidation = False
        Me.EndDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSearchButton.Location = New System.Drawing.Point(456, 17)
        Me.EndDateSearchButton.Name = "BuscarFechaFin"
        Me.EndDateSearchButton.Size = New System.Drawing.Size(42, 23)
        Me.EndDateSearchButton.TabIndex = 68
        Me.EndDateSearchButton.TabStop = False
        Me.EndDateSearchButton.Tag = "2"
        Me.EndDateSearchButton.Text = ". . ."
        Me.EndDateSearchButton.UseVisualStyleBackColor = True
        '
        'StartDateSearchButton
        '
        Me.StartDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateSearchButton.CausesValidation = False
        Me.StartDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSearchButton.Location = New System.Drawing.Point(213, 17)
        Me.StartDateSearchButton.Name = "BuscarFechaIni"
        Me.StartDateSearchButton.Size = New System.Drawing.Size(42, 23)
        Me.StartDateSearchButton.TabIndex = 66
        Me.StartDateSearchButton.TabStop = False
        Me.StartDateSearchButton.Tag = "1"
        Me.StartDateSearchButton.Text = ". . ."
        Me.StartDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 23)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Fecha Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(274, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 23)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormModificacionControlPresencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 725)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormModificacionControlPresencia"
        Me.Text = "MODIFICACIÓN MOVIMIENTOS CONTROL DE PRESENCIA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PresenceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresenceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PresenceGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EndEmployeeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartEmployeeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PresenceDataSet As CapaDatos.DsControlPresencia
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndEmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartEmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents PresenceBindingSource As System.Windows.Forms.BindingSource
#End Region

End Class
