<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscrepancyForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ''Se puede modificar usando el Diseñador de Windows Forms.  
    ''No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TablaTransacciones", -1)
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdTransaccion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdTipo")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocumentoTipo")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocumentoNumero")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImporteEfectivo")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HayDiscrepancia")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorDiscrepancia")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EmpleadoCodigo")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EmpleadoNombre")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EsCorrecion")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalReal")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EsBulk")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Finalizada")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.TransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TillDataSet = New CapaDatosProcesos.DsSMARTtill()
        Me.FixDiscrepanciesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InitializeDrawerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalDiscrepanciesLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.DiscrepancyGrid = New CapaUtil.TellaNoGrid()
        Me.EmployeeDiscrepanciesLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscrepancyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.FixDiscrepanciesButton)
        Me.PanelPie.Controls.Add(Me.InitializeDrawerButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 425)
        Me.PanelPie.Size = New System.Drawing.Size(1023, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.EmployeeDiscrepanciesLabel)
        Me.PanelPpal.Controls.Add(Me.DiscrepancyGrid)
        Me.PanelPpal.Controls.Add(Me.TotalDiscrepanciesLabel)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1023, 494)
        Me.PanelPpal.Controls.SetChildIndex(Me.BackgroundPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalDiscrepanciesLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DiscrepancyGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EmployeeDiscrepanciesLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(755, 12)
        Me.ExitButton.Name = "BtnAceptar"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(250, 43)
        Me.ExitButton.TabIndex = 181
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.Black
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.SlateGray
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.WhiteSmoke
        Me.BackgroundPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(1023, 494)
        Me.BackgroundPanel.TabIndex = 203
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'TransactionsBindingSource
        '
        Me.TransactionsBindingSource.DataMember = "TablaTransacciones"
        Me.TransactionsBindingSource.DataSource = Me.TillDataSet
        '
        'TillDataSet
        '
        Me.TillDataSet.DataSetName = "DsSMARTtill"
        Me.TillDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FixDiscrepanciesButton
        '
        Me.FixDiscrepanciesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.FixDiscrepanciesButton.Appearance = Appearance9
        Me.FixDiscrepanciesButton.BackColor = System.Drawing.Color.Transparent
        Me.FixDiscrepanciesButton.ConHover = True
        Me.FixDiscrepanciesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixDiscrepanciesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixDiscrepanciesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Pasar
        Me.FixDiscrepanciesButton.Image = Nothing
        Me.FixDiscrepanciesButton.Location = New System.Drawing.Point(280, 12)
        Me.FixDiscrepanciesButton.Name = "BtnCorregirDiscrepancias"
        Me.FixDiscrepanciesButton.PressedAppearance = Appearance9
        Me.FixDiscrepanciesButton.Size = New System.Drawing.Size(250, 43)
        Me.FixDiscrepanciesButton.TabIndex = 205
        Me.FixDiscrepanciesButton.Text = "CORREGIR DISCREPANCIA"
        Me.FixDiscrepanciesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixDiscrepanciesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InitializeDrawerButton
        '
        Me.InitializeDrawerButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.InitializeDrawerButton.Appearance = Appearance10
        Me.InitializeDrawerButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeDrawerButton.ConHover = True
        Me.InitializeDrawerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitializeDrawerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeDrawerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Pasar
        Me.InitializeDrawerButton.Image = Nothing
        Me.InitializeDrawerButton.Location = New System.Drawing.Point(15, 12)
        Me.InitializeDrawerButton.Name = "BtnInicializarCajon"
        Me.InitializeDrawerButton.PressedAppearance = Appearance10
        Me.InitializeDrawerButton.Size = New System.Drawing.Size(250, 43)
        Me.InitializeDrawerButton.TabIndex = 206
        Me.InitializeDrawerButton.Text = "INICIALIZAR CAJÓN"
        Me.InitializeDrawerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitializeDrawerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TotalDiscrepanciesLabel
        '
        Me.TotalDiscrepanciesLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance5.BackColor = System.Drawing.Color.Maroon
        Appearance5.BackColor2 = System.Drawing.Color.LightCoral
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderColor = System.Drawing.Color.Navy
        Appearance5.BorderColor3DBase = System.Drawing.Color.Red
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 14.0!
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TotalDiscrepanciesLabel.Appearance = Appearance5
        Me.TotalDiscrepanciesLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TotalDiscrepanciesLabel.Location = New System.Drawing.Point(8, 333)
        Me.TotalDiscrepanciesLabel.Name = "lblTotalDiscrepancias"
        Me.TotalDiscrepanciesLabel.Padding = New System.Drawing.Size(10, 0)
        Me.TotalDiscrepanciesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalDiscrepanciesLabel.Size = New System.Drawing.Size(1009, 41)
        Me.TotalDiscrepanciesLabel.TabIndex = 207
        Me.TotalDiscrepanciesLabel.Text = "xxx"
        '
        'DiscrepancyGrid
        '
        Me.DiscrepancyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiscrepancyGrid.ArribaAbajo = False
        Me.DiscrepancyGrid.AsignarLayoutEdicion = False
        Me.DiscrepancyGrid.AsignarLayoutLectura = True
        Me.DiscrepancyGrid.BloquearEdicion = False
        Me.DiscrepancyGrid.DataSource = Me.TransactionsBindingSource
        UltraGridColumn35.Header.VisiblePosition = 0
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn41.Header.VisiblePosition = 6
        UltraGridColumn42.Header.VisiblePosition = 7
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn36.Header.VisiblePosition = 10
        UltraGridColumn37.Header.VisiblePosition = 11
        UltraGridColumn47.Header.VisiblePosition = 12
        UltraGridColumn48.Header.VisiblePosition = 13
        UltraGridColumn30.Header.VisiblePosition = 14
        UltraGridColumn29.Header.VisiblePosition = 15
        UltraGridColumn50.Header.VisiblePosition = 16
        UltraGridColumn52.Header.VisiblePosition = 17
        UltraGridColumn54.Header.VisiblePosition = 18
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn35, UltraGridColumn1, UltraGridColumn2, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn41, UltraGridColumn42, UltraGridColumn7, UltraGridColumn8, UltraGridColumn36, UltraGridColumn37, UltraGridColumn47, UltraGridColumn48, UltraGridColumn30, UltraGridColumn29, UltraGridColumn50, UltraGridColumn52, UltraGridColumn54})
        Me.DiscrepancyGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DiscrepancyGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DiscrepancyGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.DiscrepancyGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DiscrepancyGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.DiscrepancyGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Me.DiscrepancyGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.DiscrepancyGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.DiscrepancyGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.DiscrepancyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscrepancyGrid.Location = New System.Drawing.Point(7, 7)
        Me.DiscrepancyGrid.Name = "UG"
        Me.DiscrepancyGrid.Size = New System.Drawing.Size(1010, 316)
        Me.DiscrepancyGrid.TabIndex = 208
        Me.DiscrepancyGrid.Text = "TellaNoGrid1"
        '
        'EmployeeDiscrepanciesLabel
        '
        Me.EmployeeDiscrepanciesLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.BackColor = System.Drawing.Color.DarkOrange
        Appearance8.BackColor2 = System.Drawing.Color.Moccasin
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderColor = System.Drawing.Color.Navy
        Appearance8.BorderColor3DBase = System.Drawing.Color.Red
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 14.0!
        Appearance8.ForeColor = System.Drawing.Color.Maroon
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.EmployeeDiscrepanciesLabel.Appearance = Appearance8
        Me.EmployeeDiscrepanciesLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.EmployeeDiscrepanciesLabel.Location = New System.Drawing.Point(8, 378)
        Me.EmployeeDiscrepanciesLabel.Name = "lblEmpleadoDiscrepancias"
        Me.EmployeeDiscrepanciesLabel.Padding = New System.Drawing.Size(10, 0)
        Me.EmployeeDiscrepanciesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmployeeDiscrepanciesLabel.Size = New System.Drawing.Size(1009, 41)
        Me.EmployeeDiscrepanciesLabel.TabIndex = 209
        Me.EmployeeDiscrepanciesLabel.Text = "xxx"
        '
        'DiscrepancyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 494)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCajonEspecialSMARTtill_Discrepancias"
        Me.Text = "DISCREPANCIAS SMARTtill"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.TransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscrepancyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents TransactionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TillDataSet As CapaDatosProcesos.DsSMARTtill
    Friend WithEvents FirstTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectionCheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SecondTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FixDiscrepanciesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InitializeDrawerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalDiscrepanciesLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DiscrepancyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents EmployeeDiscrepanciesLabel As Infragistics.Win.Misc.UltraLabel
End Class
