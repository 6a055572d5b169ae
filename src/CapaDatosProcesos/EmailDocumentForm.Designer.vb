<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailDocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.SendButton = New CapaRecursos.BotonNaranja()
        Me.RecipientPanel = New System.Windows.Forms.Panel()
        Me.KeyboardControl = New CapaUtil.zTecladoTactil()
        Me.EmailTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.ParametersPanel = New System.Windows.Forms.Panel()
        Me.DocIdLabel = New System.Windows.Forms.Label()
        Me.DocHeaderLabel = New System.Windows.Forms.Label()
        Me.DocAmountLabel = New System.Windows.Forms.Label()
        Me.AmountHeaderLabel = New System.Windows.Forms.Label()
        Me.DocDateLabel = New System.Windows.Forms.Label()
        Me.DateHeaderLabel = New System.Windows.Forms.Label()
        Me.DocClientNameLabel = New System.Windows.Forms.Label()
        Me.ClientHeaderLabel = New System.Windows.Forms.Label()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.RecipientPanel.SuspendLayout()
        CType(Me.EmailTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ParametersPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ProcessingLabel)
        Me.PanelPie.Controls.Add(Me.SendButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 426)
        Me.PanelPie.Size = New System.Drawing.Size(808, 96)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.RecipientPanel)
        Me.PanelPpal.Controls.Add(Me.ParametersPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(808, 522)
        Me.PanelPpal.Controls.SetChildIndex(Me.ParametersPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RecipientPanel, 0)
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(117, 37)
        Me.ExitButton.Name = "BotonNaranjaSalir"
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SendButton
        '
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(559, 37)
        Me.SendButton.Name = "BotonNaranjaEnviar"
        Me.SendButton.Size = New System.Drawing.Size(122, 45)
        Me.SendButton.TabIndex = 1
        Me.SendButton.Text = "Enviar"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RecipientPanel
        '
        Me.RecipientPanel.BackColor = System.Drawing.Color.White
        Me.RecipientPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientPanel.Controls.Add(Me.KeyboardControl)
        Me.RecipientPanel.Controls.Add(Me.EmailTextBox)
        Me.RecipientPanel.Controls.Add(Me.EmailLabel)
        Me.RecipientPanel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecipientPanel.Location = New System.Drawing.Point(12, 81)
        Me.RecipientPanel.Name = "Panel1"
        Me.RecipientPanel.Size = New System.Drawing.Size(784, 337)
        Me.RecipientPanel.TabIndex = 94
        '
        'KeyboardControl
        '
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(0, 44)
        Me.KeyboardControl.Name = "ZTecladoTactil1"
        Me.KeyboardControl.Size = New System.Drawing.Size(782, 291)
        Me.KeyboardControl.TabIndex = 95
        Me.KeyboardControl.zColorFondoTitulo = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.KeyboardControl.zColorFuenteTitulo = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.KeyboardControl.zControlTexto = Nothing
        Me.KeyboardControl.zCursores = True
        Me.KeyboardControl.zEntradaTexto = False
        Me.KeyboardControl.zEnviarPulsacionToParentOwner = False
        Me.KeyboardControl.zPosicionFija = True
        Me.KeyboardControl.zTitulo = "Descripción Teclado"
        Me.KeyboardControl.zVisualizarTitulo = False
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EmailTextBox.Location = New System.Drawing.Point(113, 10)
        Me.EmailTextBox.Name = "utxt_mail"
        Me.EmailTextBox.Size = New System.Drawing.Size(652, 22)
        Me.EmailTextBox.TabIndex = 1
        '
        'EmailLabel
        '
        Me.EmailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(7, 10)
        Me.EmailLabel.Name = "Label2"
        Me.EmailLabel.Size = New System.Drawing.Size(100, 23)
        Me.EmailLabel.TabIndex = 62
        Me.EmailLabel.Text = "E-mail Destino"
        Me.EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ParametersPanel
        '
        Me.ParametersPanel.BackColor = System.Drawing.Color.White
        Me.ParametersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParametersPanel.Controls.Add(Me.DocIdLabel)
        Me.ParametersPanel.Controls.Add(Me.DocHeaderLabel)
        Me.ParametersPanel.Controls.Add(Me.DocAmountLabel)
        Me.ParametersPanel.Controls.Add(Me.AmountHeaderLabel)
        Me.ParametersPanel.Controls.Add(Me.DocDateLabel)
        Me.ParametersPanel.Controls.Add(Me.DateHeaderLabel)
        Me.ParametersPanel.Controls.Add(Me.DocClientNameLabel)
        Me.ParametersPanel.Controls.Add(Me.ClientHeaderLabel)
        Me.ParametersPanel.Location = New System.Drawing.Point(12, 12)
        Me.ParametersPanel.Name = "gp_parametros"
        Me.ParametersPanel.Size = New System.Drawing.Size(784, 63)
        Me.ParametersPanel.TabIndex = 88
        '
        'DocIdLabel
        '
        Me.DocIdLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocIdLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocIdLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DocIdLabel.ForeColor = System.Drawing.Color.Black
        Me.DocIdLabel.Location = New System.Drawing.Point(588, 30)
        Me.DocIdLabel.Name = "LabelDocId"
        Me.DocIdLabel.Size = New System.Drawing.Size(187, 23)
        Me.DocIdLabel.TabIndex = 97
        Me.DocIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocHeaderLabel
        '
        Me.DocHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocHeaderLabel.Location = New System.Drawing.Point(588, 7)
        Me.DocHeaderLabel.Name = "LabelIdDocumento"
        Me.DocHeaderLabel.Size = New System.Drawing.Size(128, 23)
        Me.DocHeaderLabel.TabIndex = 96
        Me.DocHeaderLabel.Text = "Documento"
        Me.DocHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocAmountLabel
        '
        Me.DocAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DocAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.DocAmountLabel.Location = New System.Drawing.Point(395, 30)
        Me.DocAmountLabel.Name = "LabelDocImporte"
        Me.DocAmountLabel.Size = New System.Drawing.Size(187, 23)
        Me.DocAmountLabel.TabIndex = 95
        Me.DocAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountHeaderLabel
        '
        Me.AmountHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountHeaderLabel.Location = New System.Drawing.Point(392, 7)
        Me.AmountHeaderLabel.Name = "LabelImporte"
        Me.AmountHeaderLabel.Size = New System.Drawing.Size(69, 23)
        Me.AmountHeaderLabel.TabIndex = 94
        Me.AmountHeaderLabel.Text = "Importe"
        Me.AmountHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocDateLabel
        '
        Me.DocDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocDateLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DocDateLabel.ForeColor = System.Drawing.Color.Black
        Me.DocDateLabel.Location = New System.Drawing.Point(202, 30)
        Me.DocDateLabel.Name = "LabelDocFecha"
        Me.DocDateLabel.Size = New System.Drawing.Size(187, 23)
        Me.DocDateLabel.TabIndex = 93
        Me.DocDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateHeaderLabel
        '
        Me.DateHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateHeaderLabel.Location = New System.Drawing.Point(199, 7)
        Me.DateHeaderLabel.Name = "LabelFecha"
        Me.DateHeaderLabel.Size = New System.Drawing.Size(93, 23)
        Me.DateHeaderLabel.TabIndex = 92
        Me.DateHeaderLabel.Text = "Fecha"
        Me.DateHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocClientNameLabel
        '
        Me.DocClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DocClientNameLabel.ForeColor = System.Drawing.Color.Black
        Me.DocClientNameLabel.Location = New System.Drawing.Point(9, 30)
        Me.DocClientNameLabel.Name = "LabelDocNomCliente"
        Me.DocClientNameLabel.Size = New System.Drawing.Size(187, 23)
        Me.DocClientNameLabel.TabIndex = 91
        Me.DocClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientHeaderLabel
        '
        Me.ClientHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientHeaderLabel.Location = New System.Drawing.Point(7, 7)
        Me.ClientHeaderLabel.Name = "LabelCliente"
        Me.ClientHeaderLabel.Size = New System.Drawing.Size(93, 23)
        Me.ClientHeaderLabel.TabIndex = 90
        Me.ClientHeaderLabel.Text = "Cliente"
        Me.ClientHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProcessingLabel
        '
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance1
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessingLabel.Location = New System.Drawing.Point(11, 7)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(783, 27)
        Me.ProcessingLabel.TabIndex = 68
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'FormTPVParametrosEnvioEmailDoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 522)
        Me.Name = "FormTPVParametrosEnvioEmailDoc"
        Me.Text = "Envío de Documento PDF por Email"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.RecipientPanel.ResumeLayout(False)
        Me.RecipientPanel.PerformLayout()
        CType(Me.EmailTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParametersPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents SendButton As CapaRecursos.BotonNaranja
    Friend WithEvents RecipientPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Friend WithEvents ParametersPanel As System.Windows.Forms.Panel
    Friend WithEvents DocIdLabel As System.Windows.Forms.Label
    Friend WithEvents DocHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DocAmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DocDateLabel As System.Windows.Forms.Label
    Friend WithEvents DateHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DocClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents ClientHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents EmailTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
End Class
