<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashDrawerBreakdownForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim InfoDineroBand As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("InfoDinero", -1)
        Dim ValorMoneda As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim DescripMoneda As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim AlmacenUds As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenUds")
        Dim AlmacenValor As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenValor")
        Dim StackUds As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StackUds")
        Dim StackValor As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StackValor")
        Dim FondoCaja As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FondoCaja")
        Dim AlarmaMinimo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlarmaMinimo")
        Dim AlarmaMaximo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlarmaMaximo")
        Dim _Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InfoDineroData = New CapaDatos.DsInfoDinero()
        Me.InfoDineroSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalCaption = New System.Windows.Forms.Label()
        Me.StoreCaption = New System.Windows.Forms.Label()
        Me.SurplusCaption = New System.Windows.Forms.Label()
        Me.StackerAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StoreAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.MoneyGrid = New CapaUtil.TellaNoGrid()
        Me.ErrorBlinkLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.WarningBlinkLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InfoDineroData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoDineroSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.WarningBlinkLabel)
        Me.PanelPpal.Controls.Add(Me.ErrorBlinkLabel)
        Me.PanelPpal.Controls.Add(Me.StackerAmountLabel)
        Me.PanelPpal.Controls.Add(Me.ExitButton)
        Me.PanelPpal.Controls.Add(Me.StoreCaption)
        Me.PanelPpal.Controls.Add(Me.SurplusCaption)
        Me.PanelPpal.Controls.Add(Me.TotalAmountLabel)
        Me.PanelPpal.Controls.Add(Me.TotalCaption)
        Me.PanelPpal.Controls.Add(Me.StoreAmountLabel)
        Me.PanelPpal.Controls.Add(Me.MoneyGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(836, 383)
        '
        'InfoDineroData
        '
        Me.InfoDineroData.DataSetName = "DsInfoDinero"
        Me.InfoDineroData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InfoDineroSource
        '
        Me.InfoDineroSource.DataMember = "InfoDinero"
        Me.InfoDineroSource.DataSource = Me.InfoDineroData
        '
        'TotalCaption
        '
        Me.TotalCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaption.Location = New System.Drawing.Point(690, 10)
        Me.TotalCaption.Name = "Label3"
        Me.TotalCaption.Size = New System.Drawing.Size(137, 36)
        Me.TotalCaption.TabIndex = 191
        Me.TotalCaption.Text = "TOTAL"
        Me.TotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StoreCaption
        '
        Me.StoreCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StoreCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StoreCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoreCaption.Location = New System.Drawing.Point(690, 108)
        Me.StoreCaption.Name = "Label2"
        Me.StoreCaption.Size = New System.Drawing.Size(137, 36)
        Me.StoreCaption.TabIndex = 193
        Me.StoreCaption.Text = "ALMACÉN"
        Me.StoreCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurplusCaption
        '
        Me.SurplusCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SurplusCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurplusCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurplusCaption.Location = New System.Drawing.Point(690, 208)
        Me.SurplusCaption.Name = "Label4"
        Me.SurplusCaption.Size = New System.Drawing.Size(137, 36)
        Me.SurplusCaption.TabIndex = 195
        Me.SurplusCaption.Text = "SOBRANTE"
        Me.SurplusCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StackerAmountLabel
        '
        Me.StackerAmountLabel.BackColor = System.Drawing.Color.LightBlue
        Me.StackerAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StackerAmountLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StackerAmountLabel.Location = New System.Drawing.Point(690, 243)
        Me.StackerAmountLabel.Name = "lblStacker"
        Me.StackerAmountLabel.Size = New System.Drawing.Size(137, 44)
        Me.StackerAmountLabel.TabIndex = 196
        Me.StackerAmountLabel.Text = "88888,00 €"
        Me.StackerAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StackerAmountLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.StackerAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.StackerAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.StackerAmountLabel.VerMoneda = True
        '
        'StoreAmountLabel
        '
        Me.StoreAmountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StoreAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StoreAmountLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoreAmountLabel.Location = New System.Drawing.Point(690, 143)
        Me.StoreAmountLabel.Name = "lblAlmacen"
        Me.StoreAmountLabel.Size = New System.Drawing.Size(137, 44)
        Me.StoreAmountLabel.TabIndex = 194
        Me.StoreAmountLabel.Text = "88888,00 €"
        Me.StoreAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StoreAmountLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.StoreAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.StoreAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.StoreAmountLabel.VerMoneda = True
        '
        'TotalAmountLabel
        '
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.Location = New System.Drawing.Point(690, 45)
        Me.TotalAmountLabel.Name = "LblTotal"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(137, 44)
        Me.TotalAmountLabel.TabIndex = 192
        Me.TotalAmountLabel.Text = "88888,00 €"
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalAmountLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalAmountLabel.VerMoneda = True
        '
        'MoneyGrid
        '
        Me.MoneyGrid.ArribaAbajo = False
        Me.MoneyGrid.AsignarLayoutEdicion = False
        Me.MoneyGrid.AsignarLayoutLectura = False
        Me.MoneyGrid.BloquearEdicion = False
        Me.MoneyGrid.DataSource = Me.InfoDineroSource
        ValorMoneda.Header.VisiblePosition = 0
        DescripMoneda.Header.VisiblePosition = 1
        AlmacenUds.Header.VisiblePosition = 2
        AlmacenValor.Header.VisiblePosition = 3
        StackUds.Header.VisiblePosition = 4
        StackValor.Header.VisiblePosition = 5
        FondoCaja.Header.VisiblePosition = 6
        AlarmaMinimo.Header.VisiblePosition = 7
        AlarmaMaximo.Header.VisiblePosition = 8
        InfoDineroBand.Columns.AddRange(New Object() {ValorMoneda, DescripMoneda, AlmacenUds, AlmacenValor, StackUds, StackValor, FondoCaja, AlarmaMinimo, AlarmaMaximo})
        Me.MoneyGrid.DisplayLayout.BandsSerializer.Add(InfoDineroBand)
        Me.MoneyGrid.Location = New System.Drawing.Point(9, 10)
        Me.MoneyGrid.Name = "UG"
        Me.MoneyGrid.Size = New System.Drawing.Size(672, 311)
        Me.MoneyGrid.TabIndex = 188
        '
        'ErrorBlinkLabel
        '
        Me.ErrorBlinkLabel.Activo = False
        Me.ErrorBlinkLabel.BackColor = System.Drawing.Color.DarkRed
        Me.ErrorBlinkLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.ErrorBlinkLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorBlinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ErrorBlinkLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorBlinkLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorBlinkLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorBlinkLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.ErrorBlinkLabel.Intervalo = 500.0R
        Me.ErrorBlinkLabel.Location = New System.Drawing.Point(9, 326)
        Me.ErrorBlinkLabel.Name = "LblErrorCajon"
        Me.ErrorBlinkLabel.Size = New System.Drawing.Size(290, 46)
        Me.ErrorBlinkLabel.TabIndex = 184
        Me.ErrorBlinkLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.ErrorBlinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorBlinkLabel.Visible = False
        '
        'WarningBlinkLabel
        '
        Me.WarningBlinkLabel.Activo = False
        Me.WarningBlinkLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.WarningBlinkLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.WarningBlinkLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningBlinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WarningBlinkLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningBlinkLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningBlinkLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningBlinkLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.WarningBlinkLabel.Intervalo = 500.0R
        Me.WarningBlinkLabel.Location = New System.Drawing.Point(396, 326)
        Me.WarningBlinkLabel.Name = "LblAvisoCajon"
        Me.WarningBlinkLabel.Size = New System.Drawing.Size(285, 46)
        Me.WarningBlinkLabel.TabIndex = 183
        Me.WarningBlinkLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.WarningBlinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarningBlinkLabel.Visible = False
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = _Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(690, 326)
        Me.ExitButton.Name = "BtnAceptar"
        Me.ExitButton.PressedAppearance = _Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(137, 46)
        Me.ExitButton.TabIndex = 182
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FormCajonAutomaticoDesglose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 383)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCajonAutomaticoDesglose"
        Me.Text = "DESGLOSE DEL CAJÓN AUTOMÁTICO"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InfoDineroData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoDineroSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents WarningBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents InfoDineroData As CapaDatos.DsInfoDinero
    Friend WithEvents InfoDineroSource As System.Windows.Forms.BindingSource
    Friend WithEvents MoneyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaption As System.Windows.Forms.Label
    Friend WithEvents StoreAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StoreCaption As System.Windows.Forms.Label
    Friend WithEvents StackerAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurplusCaption As System.Windows.Forms.Label
End Class
