<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerRechargeForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArqueoDinero", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenUds")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FondoCaja")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobrar")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagar")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MoneyInfoDataSet = New CapaDatos.DsInfoDinero()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoneyGrid = New CapaUtil.TellaNoGrid()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.RechargeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.WarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.EnteredLabel = New System.Windows.Forms.Label()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        CType(Me.MoneyInfoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ErrorLabel)
        Me.PanelPpal.Controls.Add(Me.WarningLabel)
        Me.PanelPpal.Controls.Add(Me.RechargeButton)
        Me.PanelPpal.Controls.Add(Me.MoneyGrid)
        Me.PanelPpal.Controls.Add(Me.EnteredLabel)
        Me.PanelPpal.Controls.Add(Me.TotalLabel)
        Me.PanelPpal.Controls.Add(Me.ExitButton)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(705, 590)
        '
        'MoneyInfoDataSet
        '
        Me.MoneyInfoDataSet.DataSetName = "DsInfoDinero"
        Me.MoneyInfoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "ArqueoDinero"
        Me.DataBindingSource.DataSource = Me.MoneyInfoDataSet
        '
        'MoneyGrid
        '
        Me.MoneyGrid.ArribaAbajo = False
        Me.MoneyGrid.AsignarLayoutEdicion = False
        Me.MoneyGrid.AsignarLayoutLectura = False
        Me.MoneyGrid.BloquearEdicion = False
        Me.MoneyGrid.DataSource = Me.DataBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 64
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 77
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 75
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 68
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 85
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.MoneyGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.MoneyGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoneyGrid.Location = New System.Drawing.Point(73, 14)
        Me.MoneyGrid.Name = "UG"
        Me.MoneyGrid.Size = New System.Drawing.Size(561, 418)
        Me.MoneyGrid.TabIndex = 188
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.White
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.White
        Me.BackgroundPanel.Location = New System.Drawing.Point(5, 5)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(695, 580)
        Me.BackgroundPanel.TabIndex = 202
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'RechargeButton
        '
        Me.RechargeButton.Appearance = Appearance1
        Me.RechargeButton.BackColor = System.Drawing.Color.Transparent
        Me.RechargeButton.ConHover = True
        Me.RechargeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RechargeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.RechargeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechargeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.RechargeButton.Image = Nothing
        Me.RechargeButton.Location = New System.Drawing.Point(467, 518)
        Me.RechargeButton.Name = "cmdRecargaInterna"
        Me.RechargeButton.PressedAppearance = Appearance1
        Me.RechargeButton.Size = New System.Drawing.Size(222, 57)
        Me.RechargeButton.TabIndex = 201
        Me.RechargeButton.Text = "RECARGA INTERNA"
        Me.RechargeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RechargeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Activo = False
        Me.ErrorLabel.BackColor = System.Drawing.Color.DarkRed
        Me.ErrorLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.ErrorLabel.BackColor2 = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ErrorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.ErrorLabel.ForeColor1 = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.ErrorLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.ErrorLabel.Intervalo = 500.0R
        Me.ErrorLabel.Location = New System.Drawing.Point(364, 436)
        Me.ErrorLabel.Name = "LblErrorCajon"
        Me.ErrorLabel.Size = New System.Drawing.Size(212, 55)
        Me.ErrorLabel.TabIndex = 184
        Me.ErrorLabel.Text = "¡ERROR DEL CAJÓN!" & vbCrLf & "(pulse encima para verlo)"
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorLabel.Visible = False
        '
        'WarningLabel
        '
        Me.WarningLabel.Activo = False
        Me.WarningLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.WarningLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.WarningLabel.BackColor2 = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.WarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WarningLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.WarningLabel.ForeColor1 = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.WarningLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.WarningLabel.Intervalo = 500.0R
        Me.WarningLabel.Location = New System.Drawing.Point(130, 436)
        Me.WarningLabel.Name = "LblAvisoCajon"
        Me.WarningLabel.Size = New System.Drawing.Size(212, 55)
        Me.WarningLabel.TabIndex = 183
        Me.WarningLabel.Text = "¡AVISO DEL CAJÓN!" & vbCrLf & "(pulse encima para verlo)"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarningLabel.Visible = False
        '
        'EnteredLabel
        '
        Me.EnteredLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.EnteredLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnteredLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredLabel.Location = New System.Drawing.Point(286, 496)
        Me.EnteredLabel.Name = "Label3"
        Me.EnteredLabel.Size = New System.Drawing.Size(134, 36)
        Me.EnteredLabel.TabIndex = 191
        Me.EnteredLabel.Text = "ENTRADO"
        Me.EnteredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(286, 531)
        Me.TotalLabel.Name = "LblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(134, 44)
        Me.TotalLabel.TabIndex = 192
        Me.TotalLabel.Text = "88888,00 €"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalLabel.VerMoneda = True
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(18, 518)
        Me.ExitButton.Name = "BtnAceptar"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(222, 57)
        Me.ExitButton.TabIndex = 182
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CashDrawerRechargeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 590)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCajonAutomaticoRecargaInterna"
        Me.Text = "RECARGA INTERNA"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.MoneyInfoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ErrorLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents MoneyInfoDataSet As CapaDatos.DsInfoDinero
    Friend WithEvents DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MoneyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents RechargeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EnteredLabel As System.Windows.Forms.Label
End Class
