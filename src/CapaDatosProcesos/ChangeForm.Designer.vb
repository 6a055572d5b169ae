<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChangeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Cambio", -1)
        Dim UGEfectivo_ValorMoneda As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim UGEfectivo_DescripValor As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim UGEfectivo_AlmacenUds As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenUds")
        Dim UGEfectivo_Cambio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.BackPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.MoneyGrid = New CapaUtil.TellaNoGrid()
        Me.MoneyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoMoneyDataSet = New CapaDatos.DsInfoDinero()
        Me.ChangeTitleLabel = New System.Windows.Forms.Label()
        Me.ChangeTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ErrorDrawerLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.WarningDrawerLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.EnteredTitleLabel = New System.Windows.Forms.Label()
        Me.EnteredTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.BackPanel.SuspendLayout()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoMoneyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 514)
        Me.PanelPie.Size = New System.Drawing.Size(1044, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.BackPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1044, 583)
        Me.PanelPpal.Controls.SetChildIndex(Me.BackPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(762, 17)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "MiCalculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(267, 274)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'BackPanel
        '
        Me.BackPanel.BackColor = System.Drawing.Color.White
        Me.BackPanel.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BackPanel.ColorDegradado1 = System.Drawing.Color.White
        Me.BackPanel.ColorDegradado2 = System.Drawing.Color.White
        Me.BackPanel.Controls.Add(Me.MoneyGrid)
        Me.BackPanel.Controls.Add(Me.ChangeTitleLabel)
        Me.BackPanel.Controls.Add(Me.ChangeTotalLabel)
        Me.BackPanel.Controls.Add(Me.ErrorDrawerLabel)
        Me.BackPanel.Controls.Add(Me.WarningDrawerLabel)
        Me.BackPanel.Controls.Add(Me.EnteredTitleLabel)
        Me.BackPanel.Controls.Add(Me.EnteredTotalLabel)
        Me.BackPanel.Location = New System.Drawing.Point(6, 5)
        Me.BackPanel.Name = "PanelFondo"
        Me.BackPanel.Size = New System.Drawing.Size(1034, 503)
        Me.BackPanel.TabIndex = 202
        Me.BackPanel.TamanyoBorde = 2
        '
        'MoneyGrid
        '
        Me.MoneyGrid.ArribaAbajo = False
        Me.MoneyGrid.AsignarLayoutEdicion = False
        Me.MoneyGrid.AsignarLayoutLectura = False
        Me.MoneyGrid.BloquearEdicion = False
        Me.MoneyGrid.DataSource = Me.MoneyBindingSource
        UGEfectivo_ValorMoneda.Header.VisiblePosition = 0
        UGEfectivo_ValorMoneda.Width = 64
        UGEfectivo_DescripValor.Header.VisiblePosition = 1
        UGEfectivo_AlmacenUds.Header.VisiblePosition = 2
        UGEfectivo_AlmacenUds.Width = 77
        UGEfectivo_Cambio.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UGEfectivo_ValorMoneda, UGEfectivo_DescripValor, UGEfectivo_AlmacenUds, UGEfectivo_Cambio})
        Me.MoneyGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.MoneyGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoneyGrid.Location = New System.Drawing.Point(11, 12)
        Me.MoneyGrid.Name = "UG"
        Me.MoneyGrid.Size = New System.Drawing.Size(505, 483)
        Me.MoneyGrid.TabIndex = 188
        '
        'MoneyBindingSource
        '
        Me.MoneyBindingSource.DataMember = "Cambio"
        Me.MoneyBindingSource.DataSource = Me.InfoMoneyDataSet
        '
        'InfoMoneyDataSet
        '
        Me.InfoMoneyDataSet.DataSetName = "DsInfoDinero"
        Me.InfoMoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChangeTitleLabel
        '
        Me.ChangeTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChangeTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChangeTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTitleLabel.Location = New System.Drawing.Point(548, 103)
        Me.ChangeTitleLabel.Name = "Label2"
        Me.ChangeTitleLabel.Size = New System.Drawing.Size(166, 36)
        Me.ChangeTitleLabel.TabIndex = 194
        Me.ChangeTitleLabel.Text = "CAMBIO"
        Me.ChangeTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChangeTotalLabel
        '
        Me.ChangeTotalLabel.BackColor = System.Drawing.Color.LightSalmon
        Me.ChangeTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChangeTotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTotalLabel.Location = New System.Drawing.Point(548, 138)
        Me.ChangeTotalLabel.Name = "LblTotalCambio"
        Me.ChangeTotalLabel.Size = New System.Drawing.Size(166, 44)
        Me.ChangeTotalLabel.TabIndex = 195
        Me.ChangeTotalLabel.Text = "88888,00 €"
        Me.ChangeTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeTotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ChangeTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ChangeTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.ChangeTotalLabel.VerMoneda = True
        '
        'ErrorDrawerLabel
        '
        Me.ErrorDrawerLabel.Activo = False
        Me.ErrorDrawerLabel.BackColor = System.Drawing.Color.DarkRed
        Me.ErrorDrawerLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.ErrorDrawerLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorDrawerLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ErrorDrawerLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorDrawerLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorDrawerLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorDrawerLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.ErrorDrawerLabel.Intervalo = 500.0R
        Me.ErrorDrawerLabel.Location = New System.Drawing.Point(524, 277)
        Me.ErrorDrawerLabel.Name = "LblErrorCajon"
        Me.ErrorDrawerLabel.Size = New System.Drawing.Size(218, 69)
        Me.ErrorDrawerLabel.TabIndex = 184
        Me.ErrorDrawerLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.ErrorDrawerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorDrawerLabel.Visible = False
        '
        'WarningDrawerLabel
        '
        Me.WarningDrawerLabel.Activo = False
        Me.WarningDrawerLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.WarningDrawerLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.WarningDrawerLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningDrawerLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WarningDrawerLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningDrawerLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningDrawerLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningDrawerLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.WarningDrawerLabel.Intervalo = 500.0R
        Me.WarningDrawerLabel.Location = New System.Drawing.Point(524, 199)
        Me.WarningDrawerLabel.Name = "LblAvisoCajon"
        Me.WarningDrawerLabel.Size = New System.Drawing.Size(218, 69)
        Me.WarningDrawerLabel.TabIndex = 183
        Me.WarningDrawerLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.WarningDrawerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarningDrawerLabel.Visible = False
        '
        'EnteredTitleLabel
        '
        Me.EnteredTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnteredTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnteredTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredTitleLabel.Location = New System.Drawing.Point(548, 12)
        Me.EnteredTitleLabel.Name = "Label3"
        Me.EnteredTitleLabel.Size = New System.Drawing.Size(166, 36)
        Me.EnteredTitleLabel.TabIndex = 191
        Me.EnteredTitleLabel.Text = "ENTRADO"
        Me.EnteredTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EnteredTotalLabel
        '
        Me.EnteredTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnteredTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnteredTotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredTotalLabel.Location = New System.Drawing.Point(548, 47)
        Me.EnteredTotalLabel.Name = "LblTotalEntrado"
        Me.EnteredTotalLabel.Size = New System.Drawing.Size(166, 44)
        Me.EnteredTotalLabel.TabIndex = 192
        Me.EnteredTotalLabel.Text = "88888,00 €"
        Me.EnteredTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EnteredTotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.EnteredTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.EnteredTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.EnteredTotalLabel.VerMoneda = True
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance8
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(11, 8)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance8
        Me.CancelButton.Size = New System.Drawing.Size(200, 50)
        Me.CancelButton.TabIndex = 193
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(825, 8)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance9
        Me.AcceptButton.Size = New System.Drawing.Size(200, 50)
        Me.AcceptButton.TabIndex = 182
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ChangeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 583)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCajonAutomaticoCambio"
        Me.Text = "CAMBIO DE MONEDAS Y BILLETES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.BackPanel.ResumeLayout(False)
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoMoneyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorDrawerLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents WarningDrawerLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents InfoMoneyDataSet As CapaDatos.DsInfoDinero
    Friend WithEvents MoneyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MoneyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents BackPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents ChangeTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EnteredTitleLabel As Label
    Friend WithEvents EnteredTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChangeTitleLabel As Label
    Friend WithEvents Calculator As CapaUtil.zCalculadora
End Class
