<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderReprintForm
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
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OrderStatusOption = New CapaUtil.TellaNoEditorOption()
        Me.FinalOrderNumber = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialOrderNumber = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialOrderLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FinalClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FinalClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.FindFinalClientButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InitialClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.FindInitialClientButton = New CapaUtil.TellaNoBotonClick()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.FindSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OrderStatusOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalOrderNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialOrderNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 349)
        Me.PanelPie.Size = New System.Drawing.Size(587, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(587, 418)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OrderStatusOption)
        Me.GroupBox1.Controls.Add(Me.FinalOrderNumber)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.InitialOrderNumber)
        Me.GroupBox1.Controls.Add(Me.InitialOrderLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FinalDateEditor)
        Me.GroupBox1.Controls.Add(Me.InitialDateLabel)
        Me.GroupBox1.Controls.Add(Me.InitialDateEditor)
        Me.GroupBox1.Controls.Add(Me.FinalClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FinalClientDescription)
        Me.GroupBox1.Controls.Add(Me.FindFinalClientButton)
        Me.GroupBox1.Controls.Add(Me.InitialClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.InitialClientDescription)
        Me.GroupBox1.Controls.Add(Me.FindInitialClientButton)
        Me.GroupBox1.Controls.Add(Me.Serie)
        Me.GroupBox1.Controls.Add(Me.FindSeriesButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(555, 324)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'OrderStatusOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.OrderStatusOption.Appearance = Appearance1
        Me.OrderStatusOption.BackColor = System.Drawing.Color.Transparent
        Me.OrderStatusOption.BloquearEdicion = False
        Me.OrderStatusOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OrderStatusOption.ItemAppearance = Appearance2
        Appearance11.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance11
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Pedidos Pendientes de Servir"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance5
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Pedidos Servidos Parcialmente"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Pedidos Servidos"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Todos"
        Me.OrderStatusOption.Items.Add(ValueListItem1)
        Me.OrderStatusOption.Items.Add(ValueListItem2)
        Me.OrderStatusOption.Items.Add(ValueListItem3)
        Me.OrderStatusOption.Items.Add(ValueListItem4)
        Me.OrderStatusOption.ItemSpacingHorizontal = 150
        Me.OrderStatusOption.ItemSpacingVertical = 5
        Me.OrderStatusOption.Location = New System.Drawing.Point(27, 228)
        Me.OrderStatusOption.Name = "OpcionPedidos"
        Me.OrderStatusOption.Size = New System.Drawing.Size(320, 89)
        Me.OrderStatusOption.TabIndex = 451
        Me.OrderStatusOption.TextIndentation = 2
        '
        'FinalOrderNumber
        '
        Me.FinalOrderNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalOrderNumber.Location = New System.Drawing.Point(439, 186)
        Me.FinalOrderNumber.Name = "PedidoFin"
        Me.FinalOrderNumber.Size = New System.Drawing.Size(91, 22)
        Me.FinalOrderNumber.TabIndex = 450
        Me.FinalOrderNumber.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(344, 190)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 449
        Me.Label5.Text = "Pedido Final"
        '
        'InitialOrderNumber
        '
        Me.InitialOrderNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialOrderNumber.Location = New System.Drawing.Point(439, 150)
        Me.InitialOrderNumber.Name = "PedidoIni"
        Me.InitialOrderNumber.Size = New System.Drawing.Size(91, 22)
        Me.InitialOrderNumber.TabIndex = 448
        Me.InitialOrderNumber.Value = Nothing
        '
        'InitialOrderLabel
        '
        Me.InitialOrderLabel.AutoSize = True
        Me.InitialOrderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialOrderLabel.Location = New System.Drawing.Point(344, 154)
        Me.InitialOrderLabel.Name = "Label6"
        Me.InitialOrderLabel.Size = New System.Drawing.Size(82, 15)
        Me.InitialOrderLabel.TabIndex = 447
        Me.InitialOrderLabel.Text = "Pedido Inicial"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 446
        Me.Label1.Text = "Fecha Final"
        '
        'FinalDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance7
        Me.FinalDateEditor.DataFilter = FiltroFecha1
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(119, 186)
        Me.FinalDateEditor.Name = "FechaFin"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 445
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(24, 154)
        Me.InitialDateLabel.Name = "Label7"
        Me.InitialDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.InitialDateLabel.TabIndex = 444
        Me.InitialDateLabel.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance9
        Me.InitialDateEditor.DataFilter = FiltroFecha2
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(119, 150)
        Me.InitialDateEditor.Name = "FechaIni"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 443
        '
        'FinalClientEditor
        '
        Me.FinalClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientEditor.Location = New System.Drawing.Point(119, 100)
        Me.FinalClientEditor.Name = "ClienteFin"
        Me.FinalClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.FinalClientEditor.TabIndex = 441
        Me.FinalClientEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Cliente Final"
        '
        'FinalClientDescription
        '
        Me.FinalClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientDescription.Location = New System.Drawing.Point(266, 100)
        Me.FinalClientDescription.Name = "DescClienteFin"
        Me.FinalClientDescription.Size = New System.Drawing.Size(264, 22)
        Me.FinalClientDescription.TabIndex = 439
        Me.FinalClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientDescription.Value = Nothing
        Me.FinalClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'FindFinalClientButton
        '
        Me.FindFinalClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FindFinalClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FindFinalClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindFinalClientButton.Image = Nothing
        Me.FindFinalClientButton.Location = New System.Drawing.Point(216, 100)
        Me.FindFinalClientButton.Name = "BuscarClienteFin"
        Me.FindFinalClientButton.Size = New System.Drawing.Size(43, 22)
        Me.FindFinalClientButton.TabIndex = 438
        Me.FindFinalClientButton.Text = "..."
        Me.FindFinalClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FindFinalClientButton.UseVisualStyleBackColor = True
        '
        'InitialClientEditor
        '
        Me.InitialClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientEditor.Location = New System.Drawing.Point(119, 64)
        Me.InitialClientEditor.Name = "ClienteIni"
        Me.InitialClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialClientEditor.TabIndex = 437
        Me.InitialClientEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "Cliente Inicial"
        '
        'InitialClientDescription
        '
        Me.InitialClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientDescription.Location = New System.Drawing.Point(266, 64)
        Me.InitialClientDescription.Name = "DescClienteIni"
        Me.InitialClientDescription.Size = New System.Drawing.Size(264, 22)
        Me.InitialClientDescription.TabIndex = 435
        Me.InitialClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientDescription.Value = Nothing
        Me.InitialClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'FindInitialClientButton
        '
        Me.FindInitialClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FindInitialClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FindInitialClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindInitialClientButton.Image = Nothing
        Me.FindInitialClientButton.Location = New System.Drawing.Point(216, 64)
        Me.FindInitialClientButton.Name = "BuscarClienteIni"
        Me.FindInitialClientButton.Size = New System.Drawing.Size(43, 22)
        Me.FindInitialClientButton.TabIndex = 434
        Me.FindInitialClientButton.Text = "..."
        Me.FindInitialClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FindInitialClientButton.UseVisualStyleBackColor = True
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(119, 22)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(91, 22)
        Me.Serie.TabIndex = 431
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'FindSeriesButton
        '
        Me.FindSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.FindSeriesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FindSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindSeriesButton.Image = Nothing
        Me.FindSeriesButton.Location = New System.Drawing.Point(216, 22)
        Me.FindSeriesButton.Name = "BuscarSerie1"
        Me.FindSeriesButton.Size = New System.Drawing.Size(43, 22)
        Me.FindSeriesButton.TabIndex = 430
        Me.FindSeriesButton.Text = "..."
        Me.FindSeriesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FindSeriesButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 429
        Me.Label2.Text = "Serie"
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
        Me.AcceptButton.Location = New System.Drawing.Point(423, 15)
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
        Me.CancelButton.Appearance = Appearance10
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(23, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance10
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
        Me.Panel1.Size = New System.Drawing.Size(574, 336)
        Me.Panel1.TabIndex = 2
        '
        'FormParametrosReImpresionPedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 418)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosReImpresionPedidos"
        Me.ShowInTaskbar = False
        Me.Text = "REIMPRESIÓN DE PEDIDOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OrderStatusOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalOrderNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialOrderNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalOrderNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InitialOrderNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialOrderLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FinalClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FinalClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FindFinalClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents InitialClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FindInitialClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FindSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OrderStatusOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
