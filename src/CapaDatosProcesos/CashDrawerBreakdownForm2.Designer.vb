<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerBreakdownForm2
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AceptarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorCajonLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents AvisoCajonLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents InfoDineroDataSet As CapaDatos.DsInfoDinero
    Friend WithEvents CambioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CambioGrid As CapaUtil.TellaNoGrid
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents PaymentTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents CancelarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BreakdownLabel As System.Windows.Forms.Label
    Friend WithEvents PreferredTotalLabel As CapaUtil.TellaNoLabelFormat

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ValueBanda0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Cambio", -1)
        Dim ValueColumna1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim ValueColumna2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim ValueColumna3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenUds")
        Dim ValueColumna4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InfoDineroDataSet = New CapaDatos.DsInfoDinero()
        Me.CambioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CambioGrid = New CapaUtil.TellaNoGrid()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.BreakdownLabel = New System.Windows.Forms.Label()
        Me.PreferredTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CancelarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorCajonLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.AvisoCajonLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.PaymentTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.AceptarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InfoDineroDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CambioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CambioGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BreakdownLabel)
        Me.PanelPpal.Controls.Add(Me.PreferredTotalLabel)
        Me.PanelPpal.Controls.Add(Me.CancelarButton)
        Me.PanelPpal.Controls.Add(Me.TotalLabel)
        Me.PanelPpal.Controls.Add(Me.ErrorCajonLabel)
        Me.PanelPpal.Controls.Add(Me.AceptarButton)
        Me.PanelPpal.Controls.Add(Me.AvisoCajonLabel)
        Me.PanelPpal.Controls.Add(Me.PaymentTotalLabel)
        Me.PanelPpal.Controls.Add(Me.CambioGrid)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(783, 517)
        '
        'InfoDineroDataSet
        '
        Me.InfoDineroDataSet.DataSetName = "DsInfoDinero"
        Me.InfoDineroDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CambioBindingSource
        '
        Me.CambioBindingSource.DataMember = "Cambio"
        Me.CambioBindingSource.DataSource = Me.InfoDineroDataSet
        '
        'CambioGrid
        '
        Me.CambioGrid.ArribaAbajo = False
        Me.CambioGrid.AsignarLayoutEdicion = False
        Me.CambioGrid.AsignarLayoutLectura = False
        Me.CambioGrid.BloquearEdicion = False
        Me.CambioGrid.DataSource = Me.CambioBindingSource
        ValueColumna1.Header.VisiblePosition = 0
        ValueColumna1.Width = 64
        ValueColumna2.Header.VisiblePosition = 1
        ValueColumna3.Header.VisiblePosition = 2
        ValueColumna3.Width = 77
        ValueColumna4.Header.VisiblePosition = 3
        ValueBanda0.Columns.AddRange(New Object() {ValueColumna1, ValueColumna2, ValueColumna3, ValueColumna4})
        Me.CambioGrid.DisplayLayout.BandsSerializer.Add(ValueBanda0)
        Me.CambioGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CambioGrid.Location = New System.Drawing.Point(17, 17)
        Me.CambioGrid.Name = "UG"
        Me.CambioGrid.Size = New System.Drawing.Size(523, 483)
        Me.CambioGrid.TabIndex = 188
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.White
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.White
        Me.BackgroundPanel.Location = New System.Drawing.Point(5, 5)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(773, 506)
        Me.BackgroundPanel.TabIndex = 202
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'BreakdownLabel
        '
        Me.BreakdownLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BreakdownLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BreakdownLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakdownLabel.Location = New System.Drawing.Point(576, 108)
        Me.BreakdownLabel.Name = "Label2"
        Me.BreakdownLabel.Size = New System.Drawing.Size(166, 36)
        Me.BreakdownLabel.TabIndex = 194
        Me.BreakdownLabel.Text = "DESGLOSE"
        Me.BreakdownLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PreferredTotalLabel
        '
        Me.PreferredTotalLabel.BackColor = System.Drawing.Color.LightSalmon
        Me.PreferredTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreferredTotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreferredTotalLabel.Location = New System.Drawing.Point(576, 143)
        Me.PreferredTotalLabel.Name = "LblTotalPreferencia"
        Me.PreferredTotalLabel.Size = New System.Drawing.Size(166, 44)
        Me.PreferredTotalLabel.TabIndex = 195
        Me.PreferredTotalLabel.Text = "88888,00 €"
        Me.PreferredTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreferredTotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.PreferredTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PreferredTotalLabel.VerFechaLimite = New Date(0L)
        Me.PreferredTotalLabel.VerMoneda = True
        '
        'CancelarButton
        '
        Me.CancelarButton.Appearance = Appearance1
        Me.CancelarButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelarButton.ConHover = True
        Me.CancelarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelarButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.CancelarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelarButton.Image = Nothing
        Me.CancelarButton.Location = New System.Drawing.Point(559, 380)
        Me.CancelarButton.Name = "BtnCancelar"
        Me.CancelarButton.PressedAppearance = Appearance1
        Me.CancelarButton.Size = New System.Drawing.Size(200, 50)
        Me.CancelarButton.TabIndex = 193
        Me.CancelarButton.Text = "CANCELAR"
        Me.CancelarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ErrorCajonLabel
        '
        Me.ErrorCajonLabel.Activo = False
        Me.ErrorCajonLabel.BackColor = System.Drawing.Color.DarkRed
        Me.ErrorCajonLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.ErrorCajonLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorCajonLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ErrorCajonLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorCajonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorCajonLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorCajonLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.ErrorCajonLabel.Intervalo = 500.0R
        Me.ErrorCajonLabel.Location = New System.Drawing.Point(550, 282)
        Me.ErrorCajonLabel.Name = "LblErrorCajon"
        Me.ErrorCajonLabel.Size = New System.Drawing.Size(218, 69)
        Me.ErrorCajonLabel.TabIndex = 184
        Me.ErrorCajonLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.ErrorCajonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorCajonLabel.Visible = False
        '
        'AvisoCajonLabel
        '
        Me.AvisoCajonLabel.Activo = False
        Me.AvisoCajonLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.AvisoCajonLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.AvisoCajonLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AvisoCajonLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AvisoCajonLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvisoCajonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AvisoCajonLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AvisoCajonLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.AvisoCajonLabel.Intervalo = 500.0R
        Me.AvisoCajonLabel.Location = New System.Drawing.Point(550, 204)
        Me.AvisoCajonLabel.Name = "LblAvisoCajon"
        Me.AvisoCajonLabel.Size = New System.Drawing.Size(218, 69)
        Me.AvisoCajonLabel.TabIndex = 183
        Me.AvisoCajonLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.AvisoCajonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AvisoCajonLabel.Visible = False
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(576, 17)
        Me.TotalLabel.Name = "Label3"
        Me.TotalLabel.Size = New System.Drawing.Size(166, 36)
        Me.TotalLabel.TabIndex = 191
        Me.TotalLabel.Text = "TOTAL"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentTotalLabel
        '
        Me.PaymentTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PaymentTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentTotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentTotalLabel.Location = New System.Drawing.Point(576, 52)
        Me.PaymentTotalLabel.Name = "LblTotalPago"
        Me.PaymentTotalLabel.Size = New System.Drawing.Size(166, 44)
        Me.PaymentTotalLabel.TabIndex = 192
        Me.PaymentTotalLabel.Text = "88888,00 €"
        Me.PaymentTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaymentTotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.PaymentTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaymentTotalLabel.VerFechaLimite = New Date(0L)
        Me.PaymentTotalLabel.VerMoneda = True
        '
        'AceptarButton
        '
        Me.AceptarButton.Appearance = Appearance2
        Me.AceptarButton.BackColor = System.Drawing.Color.Transparent
        Me.AceptarButton.ConHover = True
        Me.AceptarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AceptarButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.AceptarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AceptarButton.Image = Nothing
        Me.AceptarButton.Location = New System.Drawing.Point(559, 450)
        Me.AceptarButton.Name = "BtnAceptar"
        Me.AceptarButton.PressedAppearance = Appearance2
        Me.AceptarButton.Size = New System.Drawing.Size(200, 50)
        Me.AceptarButton.TabIndex = 182
        Me.AceptarButton.Text = "ACEPTAR"
        Me.AceptarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AceptarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CashDrawerBreakdownForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(783, 517)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCajonAutomaticoPagoDesglosado"
        Me.Text = "PAGO DESGLOSADO DE MONEDAS Y BILLETES"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InfoDineroDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CambioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CambioGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
