<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentCollectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CambioLabel As System.Windows.Forms.Label
    Friend WithEvents EntregadoLabel As System.Windows.Forms.Label
    Friend WithEvents ImporteLabel As System.Windows.Forms.Label
    Friend WithEvents CambioValueLabel As System.Windows.Forms.Label
    Friend WithEvents EntregadoValueLabel As System.Windows.Forms.Label
    Friend WithEvents ImporteValueLabel As System.Windows.Forms.Label
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents EntregadoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommandsDataSet As CapaDatos.DsComandas

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Pagos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPago")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.CambioLabel = New System.Windows.Forms.Label
        Me.EntregadoLabel = New System.Windows.Forms.Label
        Me.ImporteLabel = New System.Windows.Forms.Label
        Me.CambioValueLabel = New System.Windows.Forms.Label
        Me.EntregadoValueLabel = New System.Windows.Forms.Label
        Me.ImporteValueLabel = New System.Windows.Forms.Label
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Calculator = New CapaUtil.zCalculadora
        Me.EntregadoButton = New CapaUtil.TellaNoBotonClick
        Me.PaymentsGrid = New CapaUtil.TellaNoGrid
        Me.PaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsDataSet = New CapaDatos.DsComandas
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 366)
        Me.PanelPie.Size = New System.Drawing.Size(825, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PaymentsGrid)
        Me.PanelPpal.Controls.Add(Me.EntregadoButton)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.CambioLabel)
        Me.PanelPpal.Controls.Add(Me.EntregadoLabel)
        Me.PanelPpal.Controls.Add(Me.ImporteLabel)
        Me.PanelPpal.Controls.Add(Me.CambioValueLabel)
        Me.PanelPpal.Controls.Add(Me.EntregadoValueLabel)
        Me.PanelPpal.Controls.Add(Me.ImporteValueLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(825, 435)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ImporteValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EntregadoValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CambioValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ImporteLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EntregadoLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CambioLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EntregadoButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentsGrid, 0)
        '
        'CambioLabel
        '
        Me.CambioLabel.AutoSize = True
        Me.CambioLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CambioLabel.ForeColor = System.Drawing.Color.Gray
        Me.CambioLabel.Location = New System.Drawing.Point(26, 148)
        Me.CambioLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CambioLabel.Name = "xCambio"
        Me.CambioLabel.Size = New System.Drawing.Size(108, 29)
        Me.CambioLabel.TabIndex = 16
        Me.CambioLabel.Text = "Cambio:"
        Me.CambioLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EntregadoLabel
        '
        Me.EntregadoLabel.AutoSize = True
        Me.EntregadoLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntregadoLabel.ForeColor = System.Drawing.Color.Gray
        Me.EntregadoLabel.Location = New System.Drawing.Point(26, 106)
        Me.EntregadoLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EntregadoLabel.Name = "xEntregado"
        Me.EntregadoLabel.Size = New System.Drawing.Size(139, 29)
        Me.EntregadoLabel.TabIndex = 15
        Me.EntregadoLabel.Text = "Entregado:"
        Me.EntregadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImporteLabel
        '
        Me.ImporteLabel.AutoSize = True
        Me.ImporteLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteLabel.Location = New System.Drawing.Point(26, 64)
        Me.ImporteLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.ImporteLabel.Name = "Label6"
        Me.ImporteLabel.Size = New System.Drawing.Size(108, 29)
        Me.ImporteLabel.TabIndex = 14
        Me.ImporteLabel.Text = "Importe:"
        Me.ImporteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CambioValueLabel
        '
        Me.CambioValueLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CambioValueLabel.ForeColor = System.Drawing.Color.Gray
        Me.CambioValueLabel.Location = New System.Drawing.Point(174, 148)
        Me.CambioValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.CambioValueLabel.Name = "lblcambio"
        Me.CambioValueLabel.Size = New System.Drawing.Size(126, 29)
        Me.CambioValueLabel.TabIndex = 13
        Me.CambioValueLabel.Text = "XXX"
        Me.CambioValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EntregadoValueLabel
        '
        Me.EntregadoValueLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntregadoValueLabel.ForeColor = System.Drawing.Color.Gray
        Me.EntregadoValueLabel.Location = New System.Drawing.Point(174, 106)
        Me.EntregadoValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.EntregadoValueLabel.Name = "lblEntregado"
        Me.EntregadoValueLabel.Size = New System.Drawing.Size(126, 29)
        Me.EntregadoValueLabel.TabIndex = 12
        Me.EntregadoValueLabel.Text = "XXX"
        Me.EntregadoValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImporteValueLabel
        '
        Me.ImporteValueLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteValueLabel.Location = New System.Drawing.Point(174, 64)
        Me.ImporteValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ImporteValueLabel.Name = "lblImporte"
        Me.ImporteValueLabel.Size = New System.Drawing.Size(126, 29)
        Me.ImporteValueLabel.TabIndex = 11
        Me.ImporteValueLabel.Text = "XXX"
        Me.ImporteValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalirButton
        '
        Me.SalirButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalirButton.Appearance = Appearance1
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(616, 13)
        Me.SalirButton.Name = "btnSalir"
        Me.SalirButton.PressedAppearance = Appearance1
        Me.SalirButton.Size = New System.Drawing.Size(131, 40)
        Me.SalirButton.TabIndex = 57
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Calculator
        '
        Me.Calculator.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = True
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(389, 57)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(202, 236)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'EntregadoButton
        '
        Me.EntregadoButton.BackColor = System.Drawing.Color.Transparent
        Me.EntregadoButton.CausesValidation = False
        Me.EntregadoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntregadoButton.Location = New System.Drawing.Point(317, 109)
        Me.EntregadoButton.Name = "btnEntregado"
        Me.EntregadoButton.Size = New System.Drawing.Size(48, 25)
        Me.EntregadoButton.TabIndex = 110
        Me.EntregadoButton.TabStop = False
        Me.EntregadoButton.Text = ". . ."
        Me.EntregadoButton.UseVisualStyleBackColor = False
        '
        'PaymentsGrid
        '
        Me.PaymentsGrid.ArribaAbajo = False
        Me.PaymentsGrid.AsignarLayoutEdicion = False
        Me.PaymentsGrid.AsignarLayoutLectura = True
        Me.PaymentsGrid.BloquearEdicion = False
        Me.PaymentsGrid.DataSource = Me.PaymentsBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        Band1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.PaymentsGrid.DisplayLayout.BandsSerializer.Add(Band1)
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PaymentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.PaymentsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PaymentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Me.PaymentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance2
        Me.PaymentsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.PaymentsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.PaymentsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PaymentsGrid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsGrid.Location = New System.Drawing.Point(25, 211)
        Me.PaymentsGrid.Name = "GridFP"
        Me.PaymentsGrid.Size = New System.Drawing.Size(329, 130)
        Me.PaymentsGrid.TabIndex = 112
        '
        'PaymentsBindingSource
        '
        Me.PaymentsBindingSource.DataMember = "Comandas_Pagos"
        Me.PaymentsBindingSource.DataSource = Me.CommandsDataSet
        '
        'CommandsDataSet
        '
        Me.CommandsDataSet.DataSetName = "DsComandas"
        Me.CommandsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PaymentCollectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 435)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormOperacionesCobro"
        Me.Text = "Cobros"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
