Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BudgetReprintForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FinalBudgetEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialBudgetEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialBudgetCaption = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDateCaption = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FinalClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FinalClientNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InitialClientNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.SeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FinalBudgetEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBudgetEditor, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelPie.Location = New System.Drawing.Point(0, 277)
        Me.PanelPie.Size = New System.Drawing.Size(581, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(581, 346)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.FinalBudgetEditor)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.InitialBudgetEditor)
        Me.GroupBox1.Controls.Add(Me.InitialBudgetCaption)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FinalDateEditor)
        Me.GroupBox1.Controls.Add(Me.InitialDateCaption)
        Me.GroupBox1.Controls.Add(Me.InitialDateEditor)
        Me.GroupBox1.Controls.Add(Me.FinalClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FinalClientNameLabel)
        Me.GroupBox1.Controls.Add(Me.FinalClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.InitialClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.InitialClientNameLabel)
        Me.GroupBox1.Controls.Add(Me.InitialClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.Serie)
        Me.GroupBox1.Controls.Add(Me.SeriesSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(554, 255)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'FinalBudgetEditor
        '
        Me.FinalBudgetEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalBudgetEditor.Location = New System.Drawing.Point(439, 212)
        Me.FinalBudgetEditor.Name = "PresupuestoFin"
        Me.FinalBudgetEditor.Size = New System.Drawing.Size(91, 22)
        Me.FinalBudgetEditor.TabIndex = 450
        Me.FinalBudgetEditor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(318, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 15)
        Me.Label5.TabIndex = 449
        Me.Label5.Text = "Presupuesto Final"
        '
        'InitialBudgetEditor
        '
        Me.InitialBudgetEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBudgetEditor.Location = New System.Drawing.Point(439, 176)
        Me.InitialBudgetEditor.Name = "PresupuestoIni"
        Me.InitialBudgetEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialBudgetEditor.TabIndex = 448
        Me.InitialBudgetEditor.Value = Nothing
        '
        'InitialBudgetCaption
        '
        Me.InitialBudgetCaption.AutoSize = True
        Me.InitialBudgetCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBudgetCaption.Location = New System.Drawing.Point(318, 180)
        Me.InitialBudgetCaption.Name = "Label6"
        Me.InitialBudgetCaption.Size = New System.Drawing.Size(116, 15)
        Me.InitialBudgetCaption.TabIndex = 447
        Me.InitialBudgetCaption.Text = "Presupuesto Inicial"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 446
        Me.Label1.Text = "Fecha Final"
        '
        'FinalDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance1
        CType(Me.FinalDateEditor, Infragistics.Win.UltraWinEditors.EditorButtonControlBase).DataFilter = zFiltroGridFecha1
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(119, 212)
        Me.FinalDateEditor.Name = "FechaFin"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 445
        '
        'InitialDateCaption
        '
        Me.InitialDateCaption.AutoSize = True
        Me.InitialDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateCaption.Location = New System.Drawing.Point(24, 180)
        Me.InitialDateCaption.Name = "Label7"
        Me.InitialDateCaption.Size = New System.Drawing.Size(77, 15)
        Me.InitialDateCaption.TabIndex = 444
        Me.InitialDateCaption.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance2
        CType(Me.InitialDateEditor, Infragistics.Win.UltraWinEditors.EditorButtonControlBase).DataFilter = zFiltroGridFecha2
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(119, 176)
        Me.InitialDateEditor.Name = "FechaIni"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 443
        '
        'FinalClientEditor
        '
        Me.FinalClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientEditor.Location = New System.Drawing.Point(119, 120)
        Me.FinalClientEditor.Name = "ClienteFin"
        Me.FinalClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.FinalClientEditor.TabIndex = 441
        Me.FinalClientEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Cliente Final"
        '
        'FinalClientNameLabel
        '
        Me.FinalClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientNameLabel.Location = New System.Drawing.Point(266, 120)
        Me.FinalClientNameLabel.Name = "DescClienteFin"
        Me.FinalClientNameLabel.Size = New System.Drawing.Size(264, 22)
        Me.FinalClientNameLabel.TabIndex = 439
        Me.FinalClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientNameLabel.Value = Nothing
        Me.FinalClientNameLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(222, 120)
        Me.FinalClientSearchButton.Name = "BuscarClienteFin"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(38, 22)
        Me.FinalClientSearchButton.TabIndex = 438
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = "..."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = True
        '
        'InitialClientEditor
        '
        Me.InitialClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientEditor.Location = New System.Drawing.Point(119, 84)
        Me.InitialClientEditor.Name = "ClienteIni"
        Me.InitialClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialClientEditor.TabIndex = 437
        Me.InitialClientEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "Cliente Inicial"
        '
        'InitialClientNameLabel
        '
        Me.InitialClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientNameLabel.Location = New System.Drawing.Point(266, 84)
        Me.InitialClientNameLabel.Name = "DescClienteIni"
        Me.InitialClientNameLabel.Size = New System.Drawing.Size(264, 22)
        Me.InitialClientNameLabel.TabIndex = 435
        Me.InitialClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientNameLabel.Value = Nothing
        Me.InitialClientNameLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(222, 84)
        Me.InitialClientSearchButton.Name = "BuscarClienteIni"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(38, 22)
        Me.InitialClientSearchButton.TabIndex = 434
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = "..."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = True
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(119, 26)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(91, 22)
        Me.Serie.TabIndex = 431
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesSearchButton
        '
        Me.SeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesSearchButton.CausesValidation = False
        Me.SeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearchButton.Location = New System.Drawing.Point(222, 26)
        Me.SeriesSearchButton.Name = "BuscarSerie1"
        Me.SeriesSearchButton.Size = New System.Drawing.Size(38, 22)
        Me.SeriesSearchButton.TabIndex = 430
        Me.SeriesSearchButton.TabStop = False
        Me.SeriesSearchButton.Text = "..."
        Me.SeriesSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 429
        Me.Label2.Text = "Serie"
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(399, 16)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(138, 36)
        Me.AcceptButton.TabIndex = 2
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance4
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(49, 16)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance4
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
        Me.Panel1.Location = New System.Drawing.Point(6, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(567, 262)
        Me.Panel1.TabIndex = 2
        '
        'BudgetReprintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 346)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosReImpresionPresupuestos"
        Me.ShowInTaskbar = False
        Me.Text = "REIMPRESIÓN DE PRESUPUESTOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FinalBudgetEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBudgetEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalBudgetEditor As TellaNoEditorNumerico
    Friend WithEvents Label5 As Label
    Friend WithEvents InitialBudgetEditor As TellaNoEditorNumerico
    Friend WithEvents InitialBudgetCaption As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents FinalDateEditor As TellaNoEditorFecha
    Friend WithEvents InitialDateCaption As Label
    Friend WithEvents InitialDateEditor As TellaNoEditorFecha
    Friend WithEvents FinalClientEditor As TellaNoEditorNumerico
    Friend WithEvents Label4 As Label
    Friend WithEvents FinalClientNameLabel As TellaNoLabelFormat
    Friend WithEvents FinalClientSearchButton As TellaNoBotonClick
    Friend WithEvents InitialClientEditor As TellaNoEditorNumerico
    Friend WithEvents Label3 As Label
    Friend WithEvents InitialClientNameLabel As TellaNoLabelFormat
    Friend WithEvents InitialClientSearchButton As TellaNoBotonClick
    Friend WithEvents Serie As TellaNoLabelFormat
    Friend WithEvents SeriesSearchButton As TellaNoBotonClick
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
End Class
