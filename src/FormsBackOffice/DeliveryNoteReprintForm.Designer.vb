<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeliveryNoteReprintForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FinalDeliveryNoteEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialDeliveryNoteEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialDeliveryNoteLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.EndClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EndClientDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EndClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StartClientDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.SerieSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FinalDeliveryNoteEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDeliveryNoteEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 261)
        Me.PanelPie.Size = New System.Drawing.Size(587, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(587, 330)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FinalDeliveryNoteEditor)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.InitialDeliveryNoteEditor)
        Me.GroupBox1.Controls.Add(Me.InitialDeliveryNoteLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.StartDateLabel)
        Me.GroupBox1.Controls.Add(Me.StartDateEditor)
        Me.GroupBox1.Controls.Add(Me.EndClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.EndClientDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.EndClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.StartClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.StartClientDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.StartClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.Serie)
        Me.GroupBox1.Controls.Add(Me.SerieSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(559, 239)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'FinalDeliveryNoteEditor
        '
        Me.FinalDeliveryNoteEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDeliveryNoteEditor.Location = New System.Drawing.Point(441, 189)
        Me.FinalDeliveryNoteEditor.Name = "AlbaranFin"
        Me.FinalDeliveryNoteEditor.Size = New System.Drawing.Size(91, 22)
        Me.FinalDeliveryNoteEditor.TabIndex = 450
        Me.FinalDeliveryNoteEditor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(346, 193)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 449
        Me.Label5.Text = "Albarán Final"
        '
        'InitialDeliveryNoteEditor
        '
        Me.InitialDeliveryNoteEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDeliveryNoteEditor.Location = New System.Drawing.Point(441, 155)
        Me.InitialDeliveryNoteEditor.Name = "AlbaranIni"
        Me.InitialDeliveryNoteEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialDeliveryNoteEditor.TabIndex = 448
        Me.InitialDeliveryNoteEditor.Value = Nothing
        '
        'InitialDeliveryNoteLabel
        '
        Me.InitialDeliveryNoteLabel.AutoSize = True
        Me.InitialDeliveryNoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDeliveryNoteLabel.Location = New System.Drawing.Point(346, 159)
        Me.InitialDeliveryNoteLabel.Name = "Label6"
        Me.InitialDeliveryNoteLabel.Size = New System.Drawing.Size(87, 15)
        Me.InitialDeliveryNoteLabel.TabIndex = 447
        Me.InitialDeliveryNoteLabel.Text = "Albarán Inicial"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 446
        Me.Label1.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance1
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha1
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(121, 189)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 445
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(26, 159)
        Me.StartDateLabel.Name = "Label7"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 444
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'StartDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance2
        Me.StartDateEditor.DataFilter = ZFiltroGridFecha2
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(121, 155)
        Me.StartDateEditor.Name = "FechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.StartDateEditor.TabIndex = 443
        '
        'EndClientEditor
        '
        Me.EndClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientEditor.Location = New System.Drawing.Point(121, 109)
        Me.EndClientEditor.Name = "ClienteFin"
        Me.EndClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.EndClientEditor.TabIndex = 441
        Me.EndClientEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Cliente Final"
        '
        'EndClientDescriptionLabel
        '
        Me.EndClientDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndClientDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndClientDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientDescriptionLabel.Location = New System.Drawing.Point(268, 109)
        Me.EndClientDescriptionLabel.Name = "DescClienteFin"
        Me.EndClientDescriptionLabel.Size = New System.Drawing.Size(264, 22)
        Me.EndClientDescriptionLabel.TabIndex = 439
        Me.EndClientDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndClientDescriptionLabel.Value = Nothing
        Me.EndClientDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndClientSearchButton
        '
        Me.EndClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndClientSearchButton.CausesValidation = False
        Me.EndClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientSearchButton.Location = New System.Drawing.Point(218, 109)
        Me.EndClientSearchButton.Name = "BuscarClienteFin"
        Me.EndClientSearchButton.Size = New System.Drawing.Size(44, 22)
        Me.EndClientSearchButton.TabIndex = 438
        Me.EndClientSearchButton.TabStop = False
        Me.EndClientSearchButton.Text = "..."
        Me.EndClientSearchButton.UseVisualStyleBackColor = True
        '
        'StartClientEditor
        '
        Me.StartClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientEditor.Location = New System.Drawing.Point(121, 73)
        Me.StartClientEditor.Name = "ClienteIni"
        Me.StartClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.StartClientEditor.TabIndex = 437
        Me.StartClientEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "Cliente Inicial"
        '
        'StartClientDescriptionLabel
        '
        Me.StartClientDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartClientDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartClientDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientDescriptionLabel.Location = New System.Drawing.Point(268, 73)
        Me.StartClientDescriptionLabel.Name = "DescClienteIni"
        Me.StartClientDescriptionLabel.Size = New System.Drawing.Size(264, 22)
        Me.StartClientDescriptionLabel.TabIndex = 435
        Me.StartClientDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartClientDescriptionLabel.Value = Nothing
        Me.StartClientDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartClientSearchButton
        '
        Me.StartClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartClientSearchButton.CausesValidation = False
        Me.StartClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientSearchButton.Location = New System.Drawing.Point(218, 73)
        Me.StartClientSearchButton.Name = "BuscarClienteIni"
        Me.StartClientSearchButton.Size = New System.Drawing.Size(44, 22)
        Me.StartClientSearchButton.TabIndex = 434
        Me.StartClientSearchButton.TabStop = False
        Me.StartClientSearchButton.Text = "..."
        Me.StartClientSearchButton.UseVisualStyleBackColor = True
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(121, 28)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(91, 22)
        Me.Serie.TabIndex = 431
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'SerieSearchButton
        '
        Me.SerieSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SerieSearchButton.CausesValidation = False
        Me.SerieSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieSearchButton.Location = New System.Drawing.Point(218, 28)
        Me.SerieSearchButton.Name = "BuscarSerie1"
        Me.SerieSearchButton.Size = New System.Drawing.Size(44, 22)
        Me.SerieSearchButton.TabIndex = 430
        Me.SerieSearchButton.TabStop = False
        Me.SerieSearchButton.Text = "..."
        Me.SerieSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 32)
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
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(398, 15)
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
        Me.CancelButton.Location = New System.Drawing.Point(48, 15)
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
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 249)
        Me.Panel1.TabIndex = 2
        '
        'DeliveryNoteReprintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 330)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosReImpresionAlbaranes"
        Me.ShowInTaskbar = False
        Me.Text = "REIMPRESIÓN DE ALBARANES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FinalDeliveryNoteEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDeliveryNoteEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalDeliveryNoteEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents InitialDeliveryNoteEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialDeliveryNoteLabel As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents EndClientDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents StartClientDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SerieSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Panel1 As Windows.Forms.Panel
End Class
