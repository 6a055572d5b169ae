<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgreedPricesUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UpdateAgreedPricesLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.RespectExistingDiscounts = New System.Windows.Forms.CheckBox()
        Me.FinalClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FinalClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InitialClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.FinalSeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InitialSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialSeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UpdateOption = New CapaUtil.TellaNoEditorOption()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 321)
        Me.PanelPie.Size = New System.Drawing.Size(578, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(578, 390)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UpdateAgreedPricesLabel)
        Me.GroupBox1.Controls.Add(Me.InitialDateEditor)
        Me.GroupBox1.Controls.Add(Me.RespectExistingDiscounts)
        Me.GroupBox1.Controls.Add(Me.FinalClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FinalClientDescription)
        Me.GroupBox1.Controls.Add(Me.FinalClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.InitialClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.InitialClientDescription)
        Me.GroupBox1.Controls.Add(Me.InitialClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.FinalSeriesLabel)
        Me.GroupBox1.Controls.Add(Me.FinalSeriesSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.InitialSeriesLabel)
        Me.GroupBox1.Controls.Add(Me.InitialSeriesSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.UpdateOption)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 297)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'UpdateAgreedPricesLabel
        '
        Me.UpdateAgreedPricesLabel.AutoSize = True
        Me.UpdateAgreedPricesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateAgreedPricesLabel.Location = New System.Drawing.Point(22, 256)
        Me.UpdateAgreedPricesLabel.Name = "Label7"
        Me.UpdateAgreedPricesLabel.Size = New System.Drawing.Size(260, 15)
        Me.UpdateAgreedPricesLabel.TabIndex = 427
        Me.UpdateAgreedPricesLabel.Text = "Actualizar Precios Pactados Cliente a Fecha "
        '
        'InitialDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance1
        Me.InitialDateEditor.DataFilter = ZFiltroGridFecha1
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(298, 252)
        Me.InitialDateEditor.Name = "FechaIni"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 426
        '
        'RespectExistingDiscounts
        '
        Me.RespectExistingDiscounts.AutoSize = True
        Me.RespectExistingDiscounts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RespectExistingDiscounts.Checked = True
        Me.RespectExistingDiscounts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RespectExistingDiscounts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RespectExistingDiscounts.Location = New System.Drawing.Point(22, 147)
        Me.RespectExistingDiscounts.Name = "RespetarDto"
        Me.RespectExistingDiscounts.Size = New System.Drawing.Size(294, 19)
        Me.RespectExistingDiscounts.TabIndex = 425
        Me.RespectExistingDiscounts.Text = "Respetar Descuentos ya Existentes en Pedidos"
        Me.RespectExistingDiscounts.UseVisualStyleBackColor = True
        '
        'FinalClientEditor
        '
        Me.FinalClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientEditor.Location = New System.Drawing.Point(117, 98)
        Me.FinalClientEditor.Name = "ClienteFin"
        Me.FinalClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.FinalClientEditor.TabIndex = 424
        Me.FinalClientEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 423
        Me.Label4.Text = "Cliente Final"
        '
        'FinalClientDescription
        '
        Me.FinalClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientDescription.Location = New System.Drawing.Point(264, 99)
        Me.FinalClientDescription.Name = "DescClienteFin"
        Me.FinalClientDescription.Size = New System.Drawing.Size(264, 21)
        Me.FinalClientDescription.TabIndex = 422
        Me.FinalClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientDescription.Value = Nothing
        Me.FinalClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(215, 99)
        Me.FinalClientSearchButton.Name = "BuscarClienteFin"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(42, 21)
        Me.FinalClientSearchButton.TabIndex = 421
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = "..."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = True
        '
        'InitialClientEditor
        '
        Me.InitialClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientEditor.Location = New System.Drawing.Point(117, 62)
        Me.InitialClientEditor.Name = "ClienteIni"
        Me.InitialClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialClientEditor.TabIndex = 420
        Me.InitialClientEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 15)
        Me.Label3.TabIndex = 419
        Me.Label3.Text = "Cliente Inicial"
        '
        'InitialClientDescription
        '
        Me.InitialClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientDescription.Location = New System.Drawing.Point(264, 63)
        Me.InitialClientDescription.Name = "DescClienteIni"
        Me.InitialClientDescription.Size = New System.Drawing.Size(264, 21)
        Me.InitialClientDescription.TabIndex = 418
        Me.InitialClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientDescription.Value = Nothing
        Me.InitialClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(215, 63)
        Me.InitialClientSearchButton.Name = "BuscarClienteIni"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(42, 21)
        Me.InitialClientSearchButton.TabIndex = 417
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = "..."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = True
        '
        'FinalSeriesLabel
        '
        Me.FinalSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesLabel.Location = New System.Drawing.Point(387, 23)
        Me.FinalSeriesLabel.Name = "SerieFin"
        Me.FinalSeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.FinalSeriesLabel.TabIndex = 415
        Me.FinalSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalSeriesLabel.Value = Nothing
        Me.FinalSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'FinalSeriesSearchButton
        '
        Me.FinalSeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalSeriesSearchButton.CausesValidation = False
        Me.FinalSeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesSearchButton.Location = New System.Drawing.Point(490, 23)
        Me.FinalSeriesSearchButton.Name = "BuscarSerie2"
        Me.FinalSeriesSearchButton.Size = New System.Drawing.Size(38, 22)
        Me.FinalSeriesSearchButton.TabIndex = 414
        Me.FinalSeriesSearchButton.TabStop = False
        Me.FinalSeriesSearchButton.Text = "..."
        Me.FinalSeriesSearchButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(295, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 15)
        Me.Label1.TabIndex = 413
        Me.Label1.Text = "Serie Final"
        '
        'InitialSeriesLabel
        '
        Me.InitialSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesLabel.Location = New System.Drawing.Point(117, 23)
        Me.InitialSeriesLabel.Name = "SerieIni"
        Me.InitialSeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.InitialSeriesLabel.TabIndex = 412
        Me.InitialSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialSeriesLabel.Value = Nothing
        Me.InitialSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialSeriesSearchButton
        '
        Me.InitialSeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialSeriesSearchButton.CausesValidation = False
        Me.InitialSeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesSearchButton.Location = New System.Drawing.Point(215, 23)
        Me.InitialSeriesSearchButton.Name = "BuscarSerie1"
        Me.InitialSeriesSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.InitialSeriesSearchButton.TabIndex = 411
        Me.InitialSeriesSearchButton.TabStop = False
        Me.InitialSeriesSearchButton.Text = "..."
        Me.InitialSeriesSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 15)
        Me.Label2.TabIndex = 410
        Me.Label2.Text = "Serie Inicial"
        '
        'UpdateOption
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.UpdateOption.Appearance = Appearance2
        Me.UpdateOption.BackColor = System.Drawing.Color.Transparent
        Me.UpdateOption.BloquearEdicion = False
        Me.UpdateOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UpdateOption.ItemAppearance = Appearance3
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance4
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Actualizar Precios Según Tárifa Cliente"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance5
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Actualizar Precios Según Precios Pactados Cliente"
        Me.UpdateOption.Items.Add(ValueListItem1)
        Me.UpdateOption.Items.Add(ValueListItem2)
        Me.UpdateOption.ItemSpacingHorizontal = 150
        Me.UpdateOption.ItemSpacingVertical = 5
        Me.UpdateOption.Location = New System.Drawing.Point(25, 191)
        Me.UpdateOption.Name = "Opcion"
        Me.UpdateOption.Size = New System.Drawing.Size(320, 52)
        Me.UpdateOption.TabIndex = 4
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance6
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(406, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance6
        Me.AcceptButton.Size = New System.Drawing.Size(138, 36)
        Me.AcceptButton.TabIndex = 2
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance7
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(32, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance7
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
        Me.Panel1.Size = New System.Drawing.Size(566, 308)
        Me.Panel1.TabIndex = 2
        '
        'AgreedPricesUpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 390)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosActualizarPrecios"
        Me.ShowInTaskbar = False
        Me.Text = "ACTUALIZACIÓN PRECIOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents FinalSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalSeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InitialSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialSeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FinalClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FinalClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents InitialClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RespectExistingDiscounts As System.Windows.Forms.CheckBox
    Friend WithEvents UpdateAgreedPricesLabel As System.Windows.Forms.Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
