<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemittanceParametersForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SearchOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.FinalSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchFinalSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RemittanceTypeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RemittanceTypeDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchRemittanceTypeButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchInitialSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SearchOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemittanceTypeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 197)
        Me.PanelPie.Size = New System.Drawing.Size(599, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(599, 266)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SearchOptionSet)
        Me.GroupBox1.Controls.Add(Me.FinalSeriesLabel)
        Me.GroupBox1.Controls.Add(Me.SearchFinalSeriesButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.RemittanceTypeEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RemittanceTypeDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.SearchRemittanceTypeButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FinalDateEditor)
        Me.GroupBox1.Controls.Add(Me.InitialSeriesLabel)
        Me.GroupBox1.Controls.Add(Me.SearchInitialSeriesButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InitialDateLabel)
        Me.GroupBox1.Controls.Add(Me.InitialDateEditor)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(570, 175)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'SearchOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.SearchOptionSet.Appearance = Appearance1
        Me.SearchOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.SearchOptionSet.BloquearEdicion = False
        Me.SearchOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SearchOptionSet.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Facturas Compras"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Gastos"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Facturas Compras y Gastos"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Nóminas"
        Me.SearchOptionSet.Items.Add(ValueListItem1)
        Me.SearchOptionSet.Items.Add(ValueListItem2)
        Me.SearchOptionSet.Items.Add(ValueListItem3)
        Me.SearchOptionSet.Items.Add(ValueListItem4)
        Me.SearchOptionSet.ItemSpacingVertical = 2
        Me.SearchOptionSet.Location = New System.Drawing.Point(353, 56)
        Me.SearchOptionSet.Name = "Opcion_Buscar"
        Me.SearchOptionSet.Size = New System.Drawing.Size(192, 77)
        Me.SearchOptionSet.TabIndex = 462
        Me.SearchOptionSet.TextIndentation = 2
        '
        'FinalSeriesLabel
        '
        Me.FinalSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesLabel.Location = New System.Drawing.Point(404, 25)
        Me.FinalSeriesLabel.Name = "SerieRemesaFin"
        Me.FinalSeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.FinalSeriesLabel.TabIndex = 419
        Me.FinalSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalSeriesLabel.Value = Nothing
        Me.FinalSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchFinalSeriesButton
        '
        Me.SearchFinalSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchFinalSeriesButton.CausesValidation = False
        Me.SearchFinalSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchFinalSeriesButton.Location = New System.Drawing.Point(502, 25)
        Me.SearchFinalSeriesButton.Name = "BuscarSerieFin"
        Me.SearchFinalSeriesButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchFinalSeriesButton.TabIndex = 418
        Me.SearchFinalSeriesButton.TabStop = False
        Me.SearchFinalSeriesButton.Text = "..."
        Me.SearchFinalSeriesButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(294, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 15)
        Me.Label4.TabIndex = 417
        Me.Label4.Text = "Serie Final"
        '
        'RemittanceTypeEditor
        '
        Me.RemittanceTypeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemittanceTypeEditor.Location = New System.Drawing.Point(129, 140)
        Me.RemittanceTypeEditor.Name = "TipoRemesa"
        Me.RemittanceTypeEditor.Size = New System.Drawing.Size(58, 22)
        Me.RemittanceTypeEditor.TabIndex = 416
        Me.RemittanceTypeEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 15)
        Me.Label3.TabIndex = 415
        Me.Label3.Text = "Tipo Remesa"
        '
        'RemittanceTypeDescriptionLabel
        '
        Me.RemittanceTypeDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RemittanceTypeDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemittanceTypeDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemittanceTypeDescriptionLabel.Location = New System.Drawing.Point(239, 140)
        Me.RemittanceTypeDescriptionLabel.Name = "DescTipoRemesa"
        Me.RemittanceTypeDescriptionLabel.Size = New System.Drawing.Size(306, 22)
        Me.RemittanceTypeDescriptionLabel.TabIndex = 414
        Me.RemittanceTypeDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RemittanceTypeDescriptionLabel.Value = Nothing
        Me.RemittanceTypeDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchRemittanceTypeButton
        '
        Me.SearchRemittanceTypeButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchRemittanceTypeButton.CausesValidation = False
        Me.SearchRemittanceTypeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchRemittanceTypeButton.Location = New System.Drawing.Point(191, 140)
        Me.SearchRemittanceTypeButton.Name = "BuscarTipoRemesa"
        Me.SearchRemittanceTypeButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchRemittanceTypeButton.TabIndex = 413
        Me.SearchRemittanceTypeButton.TabStop = False
        Me.SearchRemittanceTypeButton.Text = "..."
        Me.SearchRemittanceTypeButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 15)
        Me.Label1.TabIndex = 411
        Me.Label1.Text = "Fecha Vto. Final"
        '
        'FinalDateEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance3
        Me.FinalDateEditor.DataFilter = ZFiltroGridFecha1
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(129, 100)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 410
        '
        'InitialSeriesLabel
        '
        Me.InitialSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesLabel.Location = New System.Drawing.Point(129, 25)
        Me.InitialSeriesLabel.Name = "SerieRemesaIni"
        Me.InitialSeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.InitialSeriesLabel.TabIndex = 409
        Me.InitialSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialSeriesLabel.Value = Nothing
        Me.InitialSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchInitialSeriesButton
        '
        Me.SearchInitialSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchInitialSeriesButton.CausesValidation = False
        Me.SearchInitialSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInitialSeriesButton.Location = New System.Drawing.Point(227, 25)
        Me.SearchInitialSeriesButton.Name = "BuscarSerieIni"
        Me.SearchInitialSeriesButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchInitialSeriesButton.TabIndex = 408
        Me.SearchInitialSeriesButton.TabStop = False
        Me.SearchInitialSeriesButton.Text = "..."
        Me.SearchInitialSeriesButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Serie Inicial"
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(19, 68)
        Me.InitialDateLabel.Name = "Label7"
        Me.InitialDateLabel.Size = New System.Drawing.Size(102, 15)
        Me.InitialDateLabel.TabIndex = 7
        Me.InitialDateLabel.Text = "Fecha Vto. Inicial"
        '
        'InitialDateEditor
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance4
        Me.InitialDateEditor.DataFilter = ZFiltroGridFecha2
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(129, 63)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 3
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance5
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.check
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(413, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance5
        Me.AcceptButton.Size = New System.Drawing.Size(138, 36)
        Me.AcceptButton.TabIndex = 2
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance6
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(45, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance6
        Me.CancelButton.Size = New System.Drawing.Size(138, 36)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(586, 184)
        Me.Panel1.TabIndex = 2
        '
        'RemittanceParametersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 266)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosRemesas"
        Me.ShowInTaskbar = False
        Me.Text = "PARÁMETROS REMESAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SearchOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemittanceTypeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents SearchInitialSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RemittanceTypeDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchRemittanceTypeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RemittanceTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchFinalSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SearchOptionSet As CapaUtil.TellaNoEditorOption
End Class
