<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RectifiedInvoiceForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RecordNumberLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_Concepto3Label = New System.Windows.Forms.Label()
        Me.Concept3Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Fra_Rectificada_Concepto2Label = New System.Windows.Forms.Label()
        Me.Concept2Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Fra_Rectificada_Concepto1Label = New System.Windows.Forms.Label()
        Me.Concept1Editor = New CapaUtil.TellaNoEditorTexto()
        Me.AmountFormatLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_ImporteLabel = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_FechaLabel = New System.Windows.Forms.Label()
        Me.DateFormatLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectidicada_SerieLabel = New System.Windows.Forms.Label()
        Me.SeriesAssociation = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchInvoiceButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Concept3Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Concept2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Concept1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 282)
        Me.PanelPie.Size = New System.Drawing.Size(918, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(918, 351)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'BtnSalir
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(87, 17)
        Me.CancelButton.Name = "BtnSalir"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(121, 39)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.SearchInvoiceButton)
        Me.Panel2.Controls.Add(Me.RecordNumberLabel)
        Me.Panel2.Controls.Add(Me.Fra_Rectificada_Concepto3Label)
        Me.Panel2.Controls.Add(Me.Concept3Editor)
        Me.Panel2.Controls.Add(Me.Fra_Rectificada_Concepto2Label)
        Me.Panel2.Controls.Add(Me.Concept2Editor)
        Me.Panel2.Controls.Add(Me.Fra_Rectificada_Concepto1Label)
        Me.Panel2.Controls.Add(Me.Concept1Editor)
        Me.Panel2.Controls.Add(Me.AmountFormatLabel)
        Me.Panel2.Controls.Add(Me.Fra_Rectificada_ImporteLabel)
        Me.Panel2.Controls.Add(Me.Fra_Rectificada_FechaLabel)
        Me.Panel2.Controls.Add(Me.DateFormatLabel)
        Me.Panel2.Controls.Add(Me.Fra_Rectidicada_SerieLabel)
        Me.Panel2.Controls.Add(Me.SeriesAssociation)
        Me.Panel2.Location = New System.Drawing.Point(3, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(911, 273)
        Me.Panel2.TabIndex = 34
        '
        'RecNumero
        '
        Me.RecordNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RecordNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecordNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordNumberLabel.Location = New System.Drawing.Point(345, 78)
        Me.RecordNumberLabel.Name = "RecNumero"
        Me.RecordNumberLabel.Size = New System.Drawing.Size(84, 23)
        Me.RecordNumberLabel.TabIndex = 459
        Me.RecordNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecordNumberLabel.Value = Nothing
        Me.RecordNumberLabel.VerCeros = False
        Me.RecordNumberLabel.VerFechaLimite = New Date(0L)
        '
        'Fra_Rectificada_Concepto3Label
        '
        Me.Fra_Rectificada_Concepto3Label.AutoSize = True
        Me.Fra_Rectificada_Concepto3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Rectificada_Concepto3Label.Location = New System.Drawing.Point(22, 223)
        Me.Fra_Rectificada_Concepto3Label.Name = "Fra_Rectificada_Concepto3Label"
        Me.Fra_Rectificada_Concepto3Label.Size = New System.Drawing.Size(138, 15)
        Me.Fra_Rectificada_Concepto3Label.TabIndex = 457
        Me.Fra_Rectificada_Concepto3Label.Text = "Concepto Rectificación"
        '
        'RecConcepto3
        '
        Me.Concept3Editor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Concept3Editor.Location = New System.Drawing.Point(239, 220)
        Me.Concept3Editor.Name = "RecConcepto3"
        Me.Concept3Editor.Size = New System.Drawing.Size(646, 21)
        Me.Concept3Editor.TabIndex = 458
        '
        'Fra_Rectificada_Concepto2Label
        '
        Me.Fra_Rectificada_Concepto2Label.AutoSize = True
        Me.Fra_Rectificada_Concepto2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Rectificada_Concepto2Label.Location = New System.Drawing.Point(22, 195)
        Me.Fra_Rectificada_Concepto2Label.Name = "Fra_Rectificada_Concepto2Label"
        Me.Fra_Rectificada_Concepto2Label.Size = New System.Drawing.Size(138, 15)
        Me.Fra_Rectificada_Concepto2Label.TabIndex = 455
        Me.Fra_Rectificada_Concepto2Label.Text = "Concepto Rectificación"
        '
        'RecConcepto2
        '
        Me.Concept2Editor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Concept2Editor.Location = New System.Drawing.Point(239, 192)
        Me.Concept2Editor.Name = "RecConcepto2"
        Me.Concept2Editor.Size = New System.Drawing.Size(646, 21)
        Me.Concept2Editor.TabIndex = 456
        '
        'Fra_Rectificada_Concepto1Label
        '
        Me.Fra_Rectificada_Concepto1Label.AutoSize = True
        Me.Fra_Rectificada_Concepto1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Rectificada_Concepto1Label.Location = New System.Drawing.Point(22, 167)
        Me.Fra_Rectificada_Concepto1Label.Name = "Fra_Rectificada_Concepto1Label"
        Me.Fra_Rectificada_Concepto1Label.Size = New System.Drawing.Size(138, 15)
        Me.Fra_Rectificada_Concepto1Label.TabIndex = 452
        Me.Fra_Rectificada_Concepto1Label.Text = "Concepto Rectificación"
        '
        'RecConcepto1
        '
        Me.Concept1Editor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Concept1Editor.Location = New System.Drawing.Point(239, 164)
        Me.Concept1Editor.Name = "RecConcepto1"
        Me.Concept1Editor.Size = New System.Drawing.Size(646, 21)
        Me.Concept1Editor.TabIndex = 454
        '
        'RecImporte
        '
        Me.AmountFormatLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountFormatLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountFormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountFormatLabel.Location = New System.Drawing.Point(239, 112)
        Me.AmountFormatLabel.Name = "RecImporte"
        Me.AmountFormatLabel.Size = New System.Drawing.Size(100, 23)
        Me.AmountFormatLabel.TabIndex = 453
        Me.AmountFormatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AmountFormatLabel.Value = Nothing
        Me.AmountFormatLabel.VerCeros = False
        Me.AmountFormatLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountFormatLabel.VerFechaLimite = New Date(0L)
        '
        'Fra_Rectificada_ImporteLabel
        '
        Me.Fra_Rectificada_ImporteLabel.AutoSize = True
        Me.Fra_Rectificada_ImporteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Rectificada_ImporteLabel.Location = New System.Drawing.Point(22, 116)
        Me.Fra_Rectificada_ImporteLabel.Name = "Fra_Rectificada_ImporteLabel"
        Me.Fra_Rectificada_ImporteLabel.Size = New System.Drawing.Size(164, 15)
        Me.Fra_Rectificada_ImporteLabel.TabIndex = 451
        Me.Fra_Rectificada_ImporteLabel.Text = "Importe Factura Rectificada"
        '
        'Fra_Rectificada_FechaLabel
        '
        Me.Fra_Rectificada_FechaLabel.AutoSize = True
        Me.Fra_Rectificada_FechaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Rectificada_FechaLabel.Location = New System.Drawing.Point(625, 83)
        Me.Fra_Rectificada_FechaLabel.Name = "Fra_Rectificada_FechaLabel"
        Me.Fra_Rectificada_FechaLabel.Size = New System.Drawing.Size(154, 15)
        Me.Fra_Rectificada_FechaLabel.TabIndex = 449
        Me.Fra_Rectificada_FechaLabel.Text = "Fecha Factura Rectificada"
        '
        'RecFecha
        '
        Me.DateFormatLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateFormatLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateFormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFormatLabel.Location = New System.Drawing.Point(785, 78)
        Me.DateFormatLabel.Name = "RecFecha"
        Me.DateFormatLabel.Size = New System.Drawing.Size(100, 23)
        Me.DateFormatLabel.TabIndex = 450
        Me.DateFormatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateFormatLabel.Value = Nothing
        Me.DateFormatLabel.VerCeros = False
        Me.DateFormatLabel.VerFechaLimite = New Date(0L)
        '
        'Fra_Rectidicada_SerieLabel
        '
        Me.Fra_Rectidicada_SerieLabel.AutoSize = True
        Me.Fra_Rectidicada_SerieLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fra_Rectidicada_SerieLabel.Location = New System.Drawing.Point(22, 81)
        Me.Fra_Rectidicada_SerieLabel.Name = "Fra_Rectidicada_SerieLabel"
        Me.Fra_Rectidicada_SerieLabel.Size = New System.Drawing.Size(207, 15)
        Me.Fra_Rectidicada_SerieLabel.TabIndex = 447
        Me.Fra_Rectidicada_SerieLabel.Text = "Serie y Número Factura Rectificada"
        '
        'RecSerie
        '
        Me.SeriesAssociation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesAssociation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesAssociation.Cfg01_ControlEnlace = Nothing
        Me.SeriesAssociation.cfg02_TablaLectura = Nothing
        Me.SeriesAssociation.cfg03_ColumnaLectura = Nothing
        Me.SeriesAssociation.cfg04_ColumnaMostrar = Nothing
        Me.SeriesAssociation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesAssociation.Location = New System.Drawing.Point(239, 78)
        Me.SeriesAssociation.Name = "RecSerie"
        Me.SeriesAssociation.Size = New System.Drawing.Size(100, 23)
        Me.SeriesAssociation.TabIndex = 448
        Me.SeriesAssociation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesAssociation.UseMnemonic = False
        '
        'BotonBuscarFraRect
        '
        Me.SearchInvoiceButton.CausesValidation = False
        Me.SearchInvoiceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInvoiceButton.Location = New System.Drawing.Point(435, 77)
        Me.SearchInvoiceButton.Name = "BotonBuscarFraRect"
        Me.SearchInvoiceButton.Size = New System.Drawing.Size(175, 24)
        Me.SearchInvoiceButton.TabIndex = 460
        Me.SearchInvoiceButton.TabStop = False
        Me.SearchInvoiceButton.Text = "Buscar Factura a Rectificar"
        Me.SearchInvoiceButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchInvoiceButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(176, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(565, 41)
        Me.Label1.TabIndex = 461
        Me.Label1.Text = "Ha seleccionado una serie de facturas rectificativas, para poder crear los albaranes tiene que introducir los datos  de la factura a rectificar."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAceptar
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(682, 17)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(121, 39)
        Me.AcceptButton.TabIndex = 69
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormDatosFraRectificativa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 351)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormDatosFraRectificativa"
        Me.Text = "DATOS PARA FACTURA RECTIFICATIVA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Concept3Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Concept2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Concept1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RecordNumberLabel As CapaUtil.TellaNoLabelFormat
    Private WithEvents Fra_Rectificada_Concepto3Label As System.Windows.Forms.Label
    Friend WithEvents Concept3Editor As CapaUtil.TellaNoEditorTexto
    Private WithEvents Fra_Rectificada_Concepto2Label As System.Windows.Forms.Label
    Friend WithEvents Concept2Editor As CapaUtil.TellaNoEditorTexto
    Private WithEvents Fra_Rectificada_Concepto1Label As System.Windows.Forms.Label
    Friend WithEvents Concept1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AmountFormatLabel As CapaUtil.TellaNoLabelFormat
    Private WithEvents Fra_Rectificada_ImporteLabel As System.Windows.Forms.Label
    Private WithEvents Fra_Rectificada_FechaLabel As System.Windows.Forms.Label
    Friend WithEvents DateFormatLabel As CapaUtil.TellaNoLabelFormat
    Private WithEvents Fra_Rectidicada_SerieLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesAssociation As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchInvoiceButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents Label1 As System.Windows.Forms.Label
End Class
