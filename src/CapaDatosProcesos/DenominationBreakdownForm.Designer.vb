<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DenominationBreakdownForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.BreakdownGrid = New System.Windows.Forms.DataGridView()
        Me.CurrencyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BreakdownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SmartTillDataSet = New CapaDatosProcesos.DsSMARTtill()
        Me.TotalLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CorrectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.BreakdownGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BreakdownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CorrectButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 413)
        Me.PanelPie.Size = New System.Drawing.Size(400, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TotalLabel)
        Me.PanelPpal.Controls.Add(Me.BreakdownGrid)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(400, 482)
        Me.PanelPpal.Controls.SetChildIndex(Me.BackgroundPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BreakdownGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ExitButton
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(74, 8)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(250, 50)
        Me.ExitButton.TabIndex = 181
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.Black
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.SlateGray
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.WhiteSmoke
        Me.BackgroundPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(400, 482)
        Me.BackgroundPanel.TabIndex = 203
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'BreakdownGrid
        '
        Me.BreakdownGrid.AllowUserToAddRows = False
        Me.BreakdownGrid.AllowUserToDeleteRows = False
        Me.BreakdownGrid.AllowUserToResizeColumns = False
        Me.BreakdownGrid.AllowUserToResizeRows = False
        Me.BreakdownGrid.AutoGenerateColumns = False
        Me.BreakdownGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BreakdownGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CurrencyColumn, Me.UnitsColumn, Me.ValueColumn})
        Me.BreakdownGrid.DataMember = "TablaDesglose"
        Me.BreakdownGrid.DataSource = Me.BreakdownBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BreakdownGrid.DefaultCellStyle = DataGridViewCellStyle1
        Me.BreakdownGrid.Location = New System.Drawing.Point(7, 5)
        Me.BreakdownGrid.Name = "Grid"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BreakdownGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BreakdownGrid.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.BreakdownGrid.Size = New System.Drawing.Size(386, 368)
        Me.BreakdownGrid.TabIndex = 204
        '
        'CurrencyColumn
        '
        Me.CurrencyColumn.DataPropertyName = "Moneda"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CurrencyColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CurrencyColumn.HeaderText = "Moneda"
        Me.CurrencyColumn.Name = "MonedaDataGridViewTextBoxColumn"
        Me.CurrencyColumn.ReadOnly = True
        '
        'UnitsColumn
        '
        Me.UnitsColumn.DataPropertyName = "Unidades"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.UnitsColumn.HeaderText = "Unidades"
        Me.UnitsColumn.Name = "UnidadesDataGridViewTextBoxColumn"
        Me.UnitsColumn.ReadOnly = True
        '
        'ValueColumn
        '
        Me.ValueColumn.DataPropertyName = "Valor"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ValueColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ValueColumn.HeaderText = "Valor"
        Me.ValueColumn.Name = "ValorDataGridViewTextBoxColumn"
        Me.ValueColumn.ReadOnly = True
        '
        'BreakdownBindingSource
        '
        Me.BreakdownBindingSource.DataSource = Me.SmartTillDataSet
        Me.BreakdownBindingSource.Position = 0
        '
        'SmartTillDataSet
        '
        Me.SmartTillDataSet.DataSetName = "DsSMARTtill"
        Me.SmartTillDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TotalLabel
        '
        Appearance2.BackColor = System.Drawing.Color.SlateGray
        Appearance2.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.BorderColor = System.Drawing.Color.Navy
        Appearance2.BorderColor3DBase = System.Drawing.Color.Red
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 14.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TotalLabel.Appearance = Appearance2
        Me.TotalLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.TotalLabel.Location = New System.Drawing.Point(7, 379)
        Me.TotalLabel.Name = "lblTotal"
        Me.TotalLabel.Padding = New System.Drawing.Size(10, 0)
        Me.TotalLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalLabel.Size = New System.Drawing.Size(386, 29)
        Me.TotalLabel.TabIndex = 205
        Me.TotalLabel.Text = "xxx"
        '
        'AcceptButton
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.Appearance = Appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(218, 8)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(169, 50)
        Me.AcceptButton.TabIndex = 206
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CorrectButton
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.CorrectButton.Appearance = Appearance4
        Me.CorrectButton.BackColor = System.Drawing.Color.Transparent
        Me.CorrectButton.ConHover = True
        Me.CorrectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CorrectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CorrectButton.Image = Nothing
        Me.CorrectButton.Location = New System.Drawing.Point(11, 8)
        Me.CorrectButton.Name = "btnCorregir"
        Me.CorrectButton.PressedAppearance = Appearance4
        Me.CorrectButton.Size = New System.Drawing.Size(169, 50)
        Me.CorrectButton.TabIndex = 207
        Me.CorrectButton.Text = "CORREGIR"
        Me.CorrectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CorrectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DenominationBreakdownForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 482)
        Me.Name = "FormCajonEspecialSMARTtill_Desglose"
        Me.Text = "DESGLOSE SMARTtill"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.BreakdownGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BreakdownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents BreakdownGrid As System.Windows.Forms.DataGridView
    Friend WithEvents BreakdownBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SmartTillDataSet As CapaDatosProcesos.DsSMARTtill
    Friend WithEvents SpareColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpareColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CurrencyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CorrectButton As CapaUtil.TellaNoBotonSinFoco

End Class
