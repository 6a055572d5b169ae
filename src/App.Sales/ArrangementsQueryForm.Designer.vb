<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArrangementsQueryForm
    Inherits CapaUtil.FormBaseVisualConPie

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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Arreglos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modista")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pasado_A_Comanda")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Arreglos_Lineas_Arreglos")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreModista", 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoAlfa", 1)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Arreglos_Lineas_Arreglos", 0)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Manual")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.TellaNoBotones1 = New TellaNoBotones
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArreglos = New CapaDatos.DsArreglos
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LastButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.FirstButton = New CapaUtil.TellaNoBotonSinFoco
        Me.FilterPanel = New System.Windows.Forms.Panel
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label3 = New System.Windows.Forms.Label
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.StartDateCaption = New System.Windows.Forms.Label
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArreglos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SelectButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 501)
        Me.PanelPie.Size = New System.Drawing.Size(898, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FilterPanel)
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(898, 570)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FilterPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'SelectButton
        '
        Me.SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectButton.Appearance = Appearance1
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(577, 13)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance1
        Me.SelectButton.Size = New System.Drawing.Size(167, 40)
        Me.SelectButton.TabIndex = 73
        Me.SelectButton.Text = "Seleccionar"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(153, 13)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(167, 40)
        Me.ExitButton.TabIndex = 72
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.Grid)
        Me.MainPanel.Controls.Add(Me.DownButton)
        Me.MainPanel.Controls.Add(Me.LastButton)
        Me.MainPanel.Controls.Add(Me.UpButton)
        Me.MainPanel.Controls.Add(Me.FirstButton)
        Me.MainPanel.Location = New System.Drawing.Point(13, 74)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(872, 417)
        Me.MainPanel.TabIndex = 39
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = True
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.GridBindingSource
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn1.CellAppearance = Appearance3
        UltraGridColumn1.Header.Caption = "Núm."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 60
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 6
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn4.CellAppearance = Appearance4
        UltraGridColumn4.Header.Caption = "Cliente"
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Width = 200
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn5.CellAppearance = Appearance5
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn5.Width = 90
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn6.CellAppearance = Appearance6
        UltraGridColumn6.Header.Caption = "Entrega"
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.Width = 90
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn7.CellAppearance = Appearance7
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn9.Header.VisiblePosition = 10
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn10.CellAppearance = Appearance8
        UltraGridColumn10.Header.Caption = "Modista"
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Width = 200
        UltraGridColumn11.Header.Caption = "Estado"
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn11.Width = 159
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn16.Header.VisiblePosition = 4
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn18.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance13.BackColor = System.Drawing.Color.SlateGray
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance13
        Me.Grid.Location = New System.Drawing.Point(13, 13)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(801, 389)
        Me.Grid.TabIndex = 71
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "Arreglos"
        Me.GridBindingSource.DataSource = Me.DsArreglos
        '
        'DsArreglos
        '
        Me.DsArreglos.DataSetName = "DsArreglos"
        Me.DsArreglos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance14
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(820, 316)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance14
        Me.DownButton.Size = New System.Drawing.Size(40, 40)
        Me.DownButton.TabIndex = 67
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'LastButton
        '
        Me.LastButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LastButton.Appearance = Appearance15
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.ConHover = True
        Me.LastButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LastButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.LastButton.Image = Nothing
        Me.LastButton.Location = New System.Drawing.Point(820, 362)
        Me.LastButton.Name = "BtnFin"
        Me.LastButton.PressedAppearance = Appearance15
        Me.LastButton.Size = New System.Drawing.Size(40, 40)
        Me.LastButton.TabIndex = 66
        Me.LastButton.Text = Nothing
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance16
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(820, 59)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance16
        Me.UpButton.Size = New System.Drawing.Size(40, 40)
        Me.UpButton.TabIndex = 64
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'FirstButton
        '
        Me.FirstButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FirstButton.Appearance = Appearance17
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.ConHover = True
        Me.FirstButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.FirstButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.FirstButton.Image = Nothing
        Me.FirstButton.Location = New System.Drawing.Point(820, 13)
        Me.FirstButton.Name = "BtnInicio"
        Me.FirstButton.PressedAppearance = Appearance17
        Me.FirstButton.Size = New System.Drawing.Size(40, 40)
        Me.FirstButton.TabIndex = 63
        Me.FirstButton.Text = Nothing
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.White
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.EndDateButton)
        Me.FilterPanel.Controls.Add(Me.EndDateLabel)
        Me.FilterPanel.Controls.Add(Me.Label3)
        Me.FilterPanel.Controls.Add(Me.StartDateButton)
        Me.FilterPanel.Controls.Add(Me.StartDateLabel)
        Me.FilterPanel.Controls.Add(Me.StartDateCaption)
        Me.FilterPanel.Controls.Add(Me.LoadButton)
        Me.FilterPanel.Controls.Add(Me.TellaNoBotones1)
        Me.FilterPanel.Location = New System.Drawing.Point(13, 12)
        Me.FilterPanel.Name = "Panel7"
        Me.FilterPanel.Size = New System.Drawing.Size(872, 54)
        Me.FilterPanel.TabIndex = 71
        '
        'TellaNoBotones1
        '
        Me.TellaNoBotones1.Location = New System.Drawing.Point(590, 12)
        Me.TellaNoBotones1.Name = "TellaNoBotones1"
        Me.TellaNoBotones1.Size = New System.Drawing.Size(105, 32)
        Me.TellaNoBotones1.TabIndex = 69
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(540, 15)
        Me.EndDateButton.Name = "BtnFechaFin"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateButton.TabIndex = 140
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = False
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(440, 15)
        Me.EndDateLabel.Name = "LblFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(94, 23)
        Me.EndDateLabel.TabIndex = 139
        Me.EndDateLabel.Text = "07/04/2011"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = New Date(2011, 4, 7, 0, 0, 0, 0)
        Me.EndDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(343, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 23)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "Fecha Final"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(215, 15)
        Me.StartDateButton.Name = "BtnFechaIni"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateButton.TabIndex = 137
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = False
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(115, 15)
        Me.StartDateLabel.Name = "LblFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(94, 23)
        Me.StartDateLabel.TabIndex = 136
        Me.StartDateLabel.Text = "07/03/2011"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = New Date(2011, 3, 7, 0, 0, 0, 0)
        Me.StartDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.StartDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateCaption
        '
        Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaption.Location = New System.Drawing.Point(18, 15)
        Me.StartDateCaption.Name = "Label14"
        Me.StartDateCaption.Size = New System.Drawing.Size(84, 23)
        Me.StartDateCaption.TabIndex = 135
        Me.StartDateCaption.Text = "Fecha Inicial"
        Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoadButton
        '
        Me.LoadButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LoadButton.Appearance = Appearance18
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(699, 14)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.PressedAppearance = Appearance18
        Me.LoadButton.Size = New System.Drawing.Size(115, 26)
        Me.LoadButton.TabIndex = 68
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ArrangementsQueryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 570)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvArreglosConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "RELACIÓN DE ARREGLOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArreglos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaption As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsArreglos As CapaDatos.DsArreglos
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents TellaNoBotones1 As TellaNoBotones
End Class
