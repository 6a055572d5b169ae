<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CounterModificationForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ViewBtns1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ViewBtns11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SetNumber6Button = New CapaUtil.TellaNoBotonClick()
        Me.SetNumber5Button = New CapaUtil.TellaNoBotonClick()
        Me.SetNumber4Button = New CapaUtil.TellaNoBotonClick()
        Me.SetNumber3Button = New CapaUtil.TellaNoBotonClick()
        Me.SetNumber2Button = New CapaUtil.TellaNoBotonClick()
        Me.SetNumber1Button = New CapaUtil.TellaNoBotonClick()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.CorrectiveInvoiceEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DeliveryNoteInvoiceEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DeliveryNoteEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InvoicesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TableTicketEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BarTicketEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TablesTicketNumberLabel = New System.Windows.Forms.Label()
        Me.DeliveryNoteInvoiceLabel = New System.Windows.Forms.Label()
        Me.DeliveryNoteNumberLabel = New System.Windows.Forms.Label()
        Me.TableInvoiceNumberLabel = New System.Windows.Forms.Label()
        Me.TicketNumberLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConfirmButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CorrectiveInvoiceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteInvoiceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTicketEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarTicketEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ConfirmButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 285)
        Me.PanelPie.Size = New System.Drawing.Size(629, 60)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(629, 345)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SetNumber6Button)
        Me.Panel1.Controls.Add(Me.SetNumber5Button)
        Me.Panel1.Controls.Add(Me.SetNumber4Button)
        Me.Panel1.Controls.Add(Me.SetNumber3Button)
        Me.Panel1.Controls.Add(Me.SetNumber2Button)
        Me.Panel1.Controls.Add(Me.SetNumber1Button)
        Me.Panel1.Controls.Add(Me.Calculator)
        Me.Panel1.Controls.Add(Me.CorrectiveInvoiceEditor)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DeliveryNoteInvoiceEditor)
        Me.Panel1.Controls.Add(Me.DeliveryNoteEditor)
        Me.Panel1.Controls.Add(Me.InvoicesEditor)
        Me.Panel1.Controls.Add(Me.TableTicketEditor)
        Me.Panel1.Controls.Add(Me.BarTicketEditor)
        Me.Panel1.Controls.Add(Me.TablesTicketNumberLabel)
        Me.Panel1.Controls.Add(Me.DeliveryNoteInvoiceLabel)
        Me.Panel1.Controls.Add(Me.DeliveryNoteNumberLabel)
        Me.Panel1.Controls.Add(Me.TableInvoiceNumberLabel)
        Me.Panel1.Controls.Add(Me.TicketNumberLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(617, 274)
        Me.Panel1.TabIndex = 0
        '
        'SetNumber6Button
        '
        Me.SetNumber6Button.BackColor = System.Drawing.Color.Transparent
        Me.SetNumber6Button.CausesValidation = False
        Me.SetNumber6Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNumber6Button.Location = New System.Drawing.Point(314, 220)
        Me.SetNumber6Button.Name = "PonerNum6"
        Me.SetNumber6Button.Size = New System.Drawing.Size(38, 22)
        Me.SetNumber6Button.TabIndex = 467
        Me.SetNumber6Button.TabStop = False
        Me.SetNumber6Button.Text = ". . ."
        Me.SetNumber6Button.UseVisualStyleBackColor = False
        '
        'SetNumber5Button
        '
        Me.SetNumber5Button.BackColor = System.Drawing.Color.Transparent
        Me.SetNumber5Button.CausesValidation = False
        Me.SetNumber5Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNumber5Button.Location = New System.Drawing.Point(314, 181)
        Me.SetNumber5Button.Name = "PonerNum5"
        Me.SetNumber5Button.Size = New System.Drawing.Size(38, 22)
        Me.SetNumber5Button.TabIndex = 466
        Me.SetNumber5Button.TabStop = False
        Me.SetNumber5Button.Text = ". . ."
        Me.SetNumber5Button.UseVisualStyleBackColor = False
        '
        'SetNumber4Button
        '
        Me.SetNumber4Button.BackColor = System.Drawing.Color.Transparent
        Me.SetNumber4Button.CausesValidation = False
        Me.SetNumber4Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNumber4Button.Location = New System.Drawing.Point(314, 144)
        Me.SetNumber4Button.Name = "PonerNum4"
        Me.SetNumber4Button.Size = New System.Drawing.Size(38, 22)
        Me.SetNumber4Button.TabIndex = 465
        Me.SetNumber4Button.TabStop = False
        Me.SetNumber4Button.Text = ". . ."
        Me.SetNumber4Button.UseVisualStyleBackColor = False
        '
        'SetNumber3Button
        '
        Me.SetNumber3Button.BackColor = System.Drawing.Color.Transparent
        Me.SetNumber3Button.CausesValidation = False
        Me.SetNumber3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNumber3Button.Location = New System.Drawing.Point(314, 106)
        Me.SetNumber3Button.Name = "PonerNum3"
        Me.SetNumber3Button.Size = New System.Drawing.Size(38, 22)
        Me.SetNumber3Button.TabIndex = 464
        Me.SetNumber3Button.TabStop = False
        Me.SetNumber3Button.Text = ". . ."
        Me.SetNumber3Button.UseVisualStyleBackColor = False
        '
        'SetNumber2Button
        '
        Me.SetNumber2Button.BackColor = System.Drawing.Color.Transparent
        Me.SetNumber2Button.CausesValidation = False
        Me.SetNumber2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNumber2Button.Location = New System.Drawing.Point(314, 69)
        Me.SetNumber2Button.Name = "PonerNum2"
        Me.SetNumber2Button.Size = New System.Drawing.Size(38, 22)
        Me.SetNumber2Button.TabIndex = 463
        Me.SetNumber2Button.TabStop = False
        Me.SetNumber2Button.Text = ". . ."
        Me.SetNumber2Button.UseVisualStyleBackColor = False
        '
        'SetNumber1Button
        '
        Me.SetNumber1Button.BackColor = System.Drawing.Color.Transparent
        Me.SetNumber1Button.CausesValidation = False
        Me.SetNumber1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNumber1Button.Location = New System.Drawing.Point(314, 30)
        Me.SetNumber1Button.Name = "PonerNum1"
        Me.SetNumber1Button.Size = New System.Drawing.Size(38, 22)
        Me.SetNumber1Button.TabIndex = 462
        Me.SetNumber1Button.TabStop = False
        Me.SetNumber1Button.Text = ". . ."
        Me.SetNumber1Button.UseVisualStyleBackColor = False
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(393, 5)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calcul"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(217, 262)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'CorrectiveInvoiceEditor
        '
        Me.CorrectiveInvoiceEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrectiveInvoiceEditor.Location = New System.Drawing.Point(208, 219)
        Me.CorrectiveInvoiceEditor.MaxLength = 6
        Me.CorrectiveInvoiceEditor.Name = "FraRectificativa"
        Me.CorrectiveInvoiceEditor.Size = New System.Drawing.Size(100, 22)
        Me.CorrectiveInvoiceEditor.TabIndex = 99
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 23)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Número Factura Rectificativa"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryNoteInvoiceEditor
        '
        Me.DeliveryNoteInvoiceEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteInvoiceEditor.Location = New System.Drawing.Point(208, 180)
        Me.DeliveryNoteInvoiceEditor.MaxLength = 6
        Me.DeliveryNoteInvoiceEditor.Name = "FraAlbaran"
        Me.DeliveryNoteInvoiceEditor.Size = New System.Drawing.Size(100, 22)
        Me.DeliveryNoteInvoiceEditor.TabIndex = 29
        '
        'DeliveryNoteEditor
        '
        Me.DeliveryNoteEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteEditor.Location = New System.Drawing.Point(208, 143)
        Me.DeliveryNoteEditor.MaxLength = 6
        Me.DeliveryNoteEditor.Name = "Albaran"
        Me.DeliveryNoteEditor.Size = New System.Drawing.Size(100, 22)
        Me.DeliveryNoteEditor.TabIndex = 28
        '
        'InvoicesEditor
        '
        Me.InvoicesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoicesEditor.Location = New System.Drawing.Point(208, 105)
        Me.InvoicesEditor.MaxLength = 6
        Me.InvoicesEditor.Name = "Facturas"
        Me.InvoicesEditor.Size = New System.Drawing.Size(100, 22)
        Me.InvoicesEditor.TabIndex = 27
        '
        'TableTicketEditor
        '
        Me.TableTicketEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableTicketEditor.Location = New System.Drawing.Point(208, 68)
        Me.TableTicketEditor.MaxLength = 6
        Me.TableTicketEditor.Name = "TicMesas"
        Me.TableTicketEditor.Size = New System.Drawing.Size(100, 22)
        Me.TableTicketEditor.TabIndex = 26
        '
        'BarTicketEditor
        '
        Me.BarTicketEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarTicketEditor.Location = New System.Drawing.Point(208, 30)
        Me.BarTicketEditor.MaxLength = 6
        Me.BarTicketEditor.Name = "TicBarra"
        Me.BarTicketEditor.Size = New System.Drawing.Size(100, 22)
        Me.BarTicketEditor.TabIndex = 25
        '
        'TablesTicketNumberLabel
        '
        Me.TablesTicketNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.TablesTicketNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablesTicketNumberLabel.Location = New System.Drawing.Point(9, 67)
        Me.TablesTicketNumberLabel.Name = "LblNumeracion_Tickets_Mesas"
        Me.TablesTicketNumberLabel.Size = New System.Drawing.Size(193, 23)
        Me.TablesTicketNumberLabel.TabIndex = 9
        Me.TablesTicketNumberLabel.Text = "Número Fras Sim Mesas"
        Me.TablesTicketNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryNoteInvoiceLabel
        '
        Me.DeliveryNoteInvoiceLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteInvoiceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteInvoiceLabel.Location = New System.Drawing.Point(9, 179)
        Me.DeliveryNoteInvoiceLabel.Name = "LblNumeracion_FacturasAlbaranes"
        Me.DeliveryNoteInvoiceLabel.Size = New System.Drawing.Size(193, 23)
        Me.DeliveryNoteInvoiceLabel.TabIndex = 11
        Me.DeliveryNoteInvoiceLabel.Text = "Número Factura de Albaranes"
        Me.DeliveryNoteInvoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryNoteNumberLabel
        '
        Me.DeliveryNoteNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteNumberLabel.Location = New System.Drawing.Point(9, 142)
        Me.DeliveryNoteNumberLabel.Name = "LblNumeracion_Albaranes"
        Me.DeliveryNoteNumberLabel.Size = New System.Drawing.Size(193, 23)
        Me.DeliveryNoteNumberLabel.TabIndex = 10
        Me.DeliveryNoteNumberLabel.Text = "Número Albarán"
        Me.DeliveryNoteNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableInvoiceNumberLabel
        '
        Me.TableInvoiceNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.TableInvoiceNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableInvoiceNumberLabel.Location = New System.Drawing.Point(9, 104)
        Me.TableInvoiceNumberLabel.Name = "LblNumeracion_Facturas"
        Me.TableInvoiceNumberLabel.Size = New System.Drawing.Size(193, 23)
        Me.TableInvoiceNumberLabel.TabIndex = 8
        Me.TableInvoiceNumberLabel.Text = "Número Factura Mesas"
        Me.TableInvoiceNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TicketNumberLabel
        '
        Me.TicketNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.TicketNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketNumberLabel.Location = New System.Drawing.Point(9, 30)
        Me.TicketNumberLabel.Name = "LblNumeracion_Tickets"
        Me.TicketNumberLabel.Size = New System.Drawing.Size(193, 22)
        Me.TicketNumberLabel.TabIndex = 7
        Me.TicketNumberLabel.Text = "Número Fra Sim Barra"
        Me.TicketNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = ViewBtns1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(32, 10)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = ViewBtns1
        Me.CancelButton.Size = New System.Drawing.Size(201, 38)
        Me.CancelButton.TabIndex = 96
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Appearance = ViewBtns11
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.ConHover = True
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ConfirmButton.Image = Nothing
        Me.ConfirmButton.Location = New System.Drawing.Point(394, 10)
        Me.ConfirmButton.Name = "Confirmar"
        Me.ConfirmButton.PressedAppearance = ViewBtns11
        Me.ConfirmButton.Size = New System.Drawing.Size(201, 38)
        Me.ConfirmButton.TabIndex = 97
        Me.ConfirmButton.Text = "Confirmar y Salir"
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfirmButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormModifContadores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(629, 345)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormModifContadores"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN CONTADORES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CorrectiveInvoiceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteInvoiceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTicketEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarTicketEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TablesTicketNumberLabel As System.Windows.Forms.Label
    Friend WithEvents DeliveryNoteInvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents DeliveryNoteNumberLabel As System.Windows.Forms.Label
    Friend WithEvents TableInvoiceNumberLabel As System.Windows.Forms.Label
    Friend WithEvents TicketNumberLabel As System.Windows.Forms.Label
    Friend WithEvents DeliveryNoteInvoiceEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DeliveryNoteEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InvoicesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TableTicketEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BarTicketEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents CorrectiveInvoiceEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SetNumber6Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SetNumber5Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SetNumber4Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SetNumber3Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SetNumber2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SetNumber1Button As CapaUtil.TellaNoBotonClick
End Class
