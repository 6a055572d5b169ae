<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentMethodForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Pais = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.MandateTypeBox = New CapaUtil.TellaNoLabelFormat
        Me.Label1 = New System.Windows.Forms.Label
        Me.IBAN = New CapaUtil.TellaNoLabelFormat
        Me.PaymentFormBox = New CapaUtil.TellaNoLabelFormat
        Me.PaymentFormLabel = New System.Windows.Forms.Label
        Me.Terminal = New CapaUtil.TellaNoLabelFormat
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.InvoiceSuffixBox = New CapaUtil.TellaNoLabelFormat
        Me.BankAccountBox = New CapaUtil.TellaNoLabelFormat
        Me.OrdererNifBox = New CapaUtil.TellaNoLabelFormat
        Me.OrdererNameBox = New CapaUtil.TellaNoLabelFormat
        Me.ReceivingAgencyBox = New CapaUtil.TellaNoLabelFormat
        Me.PresenterNifBox = New CapaUtil.TellaNoLabelFormat
        Me.Sufijo_FacturacionLabel = New System.Windows.Forms.Label
        Me.Cta_Bancaria_IngresoLabel = New System.Windows.Forms.Label
        Me.Nif_OrdenanteLabel = New System.Windows.Forms.Label
        Me.Nombre_OrdenanteLabel = New System.Windows.Forms.Label
        Me.Agencia_ReceptoraLabel = New System.Windows.Forms.Label
        Me.Nif_PresentandorLabel = New System.Windows.Forms.Label
        Me.Nombre_PresentadorLabel = New System.Windows.Forms.Label
        Me.PresenterNameBox = New CapaUtil.TellaNoLabelFormat
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 294)
        Me.PanelPie.Size = New System.Drawing.Size(635, 63)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(635, 357)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Pais)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.MandateTypeBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.IBAN)
        Me.GroupBox1.Controls.Add(Me.PaymentFormBox)
        Me.GroupBox1.Controls.Add(Me.PaymentFormLabel)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Controls.Add(Me.InvoiceSuffixBox)
        Me.GroupBox1.Controls.Add(Me.BankAccountBox)
        Me.GroupBox1.Controls.Add(Me.OrdererNifBox)
        Me.GroupBox1.Controls.Add(Me.OrdererNameBox)
        Me.GroupBox1.Controls.Add(Me.ReceivingAgencyBox)
        Me.GroupBox1.Controls.Add(Me.PresenterNifBox)
        Me.GroupBox1.Controls.Add(Me.Sufijo_FacturacionLabel)
        Me.GroupBox1.Controls.Add(Me.Cta_Bancaria_IngresoLabel)
        Me.GroupBox1.Controls.Add(Me.Nif_OrdenanteLabel)
        Me.GroupBox1.Controls.Add(Me.Nombre_OrdenanteLabel)
        Me.GroupBox1.Controls.Add(Me.Agencia_ReceptoraLabel)
        Me.GroupBox1.Controls.Add(Me.Nif_PresentandorLabel)
        Me.GroupBox1.Controls.Add(Me.Nombre_PresentadorLabel)
        Me.GroupBox1.Controls.Add(Me.PresenterNameBox)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(606, 268)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Pais
        '
        Me.Pais.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pais.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pais.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pais.Location = New System.Drawing.Point(357, 192)
        Me.Pais.Name = "Pais"
        Me.Pais.Size = New System.Drawing.Size(75, 21)
        Me.Pais.TabIndex = 437
        Me.Pais.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Pais.Value = Nothing
        Me.Pais.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(276, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 15)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = "Código País"
        '
        'MandateTypeBox
        '
        Me.MandateTypeBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MandateTypeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MandateTypeBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MandateTypeBox.Location = New System.Drawing.Point(181, 192)
        Me.MandateTypeBox.Name = "TipoMandato"
        Me.MandateTypeBox.Size = New System.Drawing.Size(75, 21)
        Me.MandateTypeBox.TabIndex = 435
        Me.MandateTypeBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MandateTypeBox.Value = Nothing
        Me.MandateTypeBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 434
        Me.Label1.Text = "Tipo de Mandato"
        '
        'IBAN
        '
        Me.IBAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IBAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IBAN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBAN.Location = New System.Drawing.Point(181, 161)
        Me.IBAN.Name = "IBAN"
        Me.IBAN.Size = New System.Drawing.Size(75, 21)
        Me.IBAN.TabIndex = 433
        Me.IBAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IBAN.Value = Nothing
        Me.IBAN.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaymentFormBox
        '
        Me.PaymentFormBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentFormBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentFormBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormBox.Location = New System.Drawing.Point(536, 223)
        Me.PaymentFormBox.Name = "FP"
        Me.PaymentFormBox.Size = New System.Drawing.Size(42, 21)
        Me.PaymentFormBox.TabIndex = 432
        Me.PaymentFormBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentFormBox.Value = Nothing
        Me.PaymentFormBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaymentFormLabel
        '
        Me.PaymentFormLabel.AutoSize = True
        Me.PaymentFormLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormLabel.Location = New System.Drawing.Point(437, 226)
        Me.PaymentFormLabel.Name = "LFP"
        Me.PaymentFormLabel.Size = New System.Drawing.Size(93, 15)
        Me.PaymentFormLabel.TabIndex = 431
        Me.PaymentFormLabel.Text = "Forma De Pago"
        '
        'Terminal
        '
        Me.Terminal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Terminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Terminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal.Location = New System.Drawing.Point(357, 223)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(75, 21)
        Me.Terminal.TabIndex = 430
        Me.Terminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Terminal.Value = Nothing
        Me.Terminal.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(276, 226)
        Me.TerminalLabel.Name = "Lterminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 429
        Me.TerminalLabel.Text = "Terminal"
        '
        'InvoiceSuffixBox
        '
        Me.InvoiceSuffixBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceSuffixBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceSuffixBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceSuffixBox.Location = New System.Drawing.Point(181, 223)
        Me.InvoiceSuffixBox.Name = "Sufijo"
        Me.InvoiceSuffixBox.Size = New System.Drawing.Size(75, 21)
        Me.InvoiceSuffixBox.TabIndex = 428
        Me.InvoiceSuffixBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InvoiceSuffixBox.Value = Nothing
        Me.InvoiceSuffixBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'BankAccountBox
        '
        Me.BankAccountBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BankAccountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankAccountBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAccountBox.Location = New System.Drawing.Point(262, 161)
        Me.BankAccountBox.Name = "CtaBancaria"
        Me.BankAccountBox.Size = New System.Drawing.Size(170, 21)
        Me.BankAccountBox.TabIndex = 427
        Me.BankAccountBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BankAccountBox.Value = Nothing
        Me.BankAccountBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'OrdererNifBox
        '
        Me.OrdererNifBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrdererNifBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrdererNifBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrdererNifBox.Location = New System.Drawing.Point(181, 134)
        Me.OrdererNifBox.Name = "NifOrdenante"
        Me.OrdererNifBox.Size = New System.Drawing.Size(170, 21)
        Me.OrdererNifBox.TabIndex = 426
        Me.OrdererNifBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OrdererNifBox.Value = Nothing
        Me.OrdererNifBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'OrdererNameBox
        '
        Me.OrdererNameBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrdererNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrdererNameBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrdererNameBox.Location = New System.Drawing.Point(181, 107)
        Me.OrdererNameBox.Name = "NombreOrdenante"
        Me.OrdererNameBox.Size = New System.Drawing.Size(366, 21)
        Me.OrdererNameBox.TabIndex = 425
        Me.OrdererNameBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OrdererNameBox.Value = Nothing
        Me.OrdererNameBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReceivingAgencyBox
        '
        Me.ReceivingAgencyBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReceivingAgencyBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReceivingAgencyBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivingAgencyBox.Location = New System.Drawing.Point(181, 81)
        Me.ReceivingAgencyBox.Name = "AgenciaReceptora"
        Me.ReceivingAgencyBox.Size = New System.Drawing.Size(170, 21)
        Me.ReceivingAgencyBox.TabIndex = 424
        Me.ReceivingAgencyBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReceivingAgencyBox.Value = Nothing
        Me.ReceivingAgencyBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'PresenterNifBox
        '
        Me.PresenterNifBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PresenterNifBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresenterNifBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenterNifBox.Location = New System.Drawing.Point(181, 53)
        Me.PresenterNifBox.Name = "NifPresentador"
        Me.PresenterNifBox.Size = New System.Drawing.Size(170, 21)
        Me.PresenterNifBox.TabIndex = 423
        Me.PresenterNifBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PresenterNifBox.Value = Nothing
        Me.PresenterNifBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'Sufijo_FacturacionLabel
        '
        Me.Sufijo_FacturacionLabel.AutoSize = True
        Me.Sufijo_FacturacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sufijo_FacturacionLabel.Location = New System.Drawing.Point(30, 226)
        Me.Sufijo_FacturacionLabel.Name = "Sufijo_FacturacionLabel"
        Me.Sufijo_FacturacionLabel.Size = New System.Drawing.Size(109, 15)
        Me.Sufijo_FacturacionLabel.TabIndex = 422
        Me.Sufijo_FacturacionLabel.Text = "Sufijo Facturación"
        '
        'Cta_Bancaria_IngresoLabel
        '
        Me.Cta_Bancaria_IngresoLabel.AutoSize = True
        Me.Cta_Bancaria_IngresoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Bancaria_IngresoLabel.Location = New System.Drawing.Point(30, 164)
        Me.Cta_Bancaria_IngresoLabel.Name = "Cta_Bancaria_IngresoLabel"
        Me.Cta_Bancaria_IngresoLabel.Size = New System.Drawing.Size(121, 15)
        Me.Cta_Bancaria_IngresoLabel.TabIndex = 421
        Me.Cta_Bancaria_IngresoLabel.Text = "Cta. Bancaria (IBAN)"
        '
        'Nif_OrdenanteLabel
        '
        Me.Nif_OrdenanteLabel.AutoSize = True
        Me.Nif_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_OrdenanteLabel.Location = New System.Drawing.Point(30, 137)
        Me.Nif_OrdenanteLabel.Name = "Nif_OrdenanteLabel"
        Me.Nif_OrdenanteLabel.Size = New System.Drawing.Size(85, 15)
        Me.Nif_OrdenanteLabel.TabIndex = 420
        Me.Nif_OrdenanteLabel.Text = "Nif Ordenante"
        '
        'Nombre_OrdenanteLabel
        '
        Me.Nombre_OrdenanteLabel.AutoSize = True
        Me.Nombre_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_OrdenanteLabel.Location = New System.Drawing.Point(30, 110)
        Me.Nombre_OrdenanteLabel.Name = "Nombre_OrdenanteLabel"
        Me.Nombre_OrdenanteLabel.Size = New System.Drawing.Size(115, 15)
        Me.Nombre_OrdenanteLabel.TabIndex = 419
        Me.Nombre_OrdenanteLabel.Text = "Nombre Ordenante"
        '
        'Agencia_ReceptoraLabel
        '
        Me.Agencia_ReceptoraLabel.AutoSize = True
        Me.Agencia_ReceptoraLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Agencia_ReceptoraLabel.Location = New System.Drawing.Point(30, 84)
        Me.Agencia_ReceptoraLabel.Name = "Agencia_ReceptoraLabel"
        Me.Agencia_ReceptoraLabel.Size = New System.Drawing.Size(145, 15)
        Me.Agencia_ReceptoraLabel.TabIndex = 418
        Me.Agencia_ReceptoraLabel.Text = "Agencia Receptora (BIC)"
        '
        'Nif_PresentandorLabel
        '
        Me.Nif_PresentandorLabel.AutoSize = True
        Me.Nif_PresentandorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_PresentandorLabel.Location = New System.Drawing.Point(30, 56)
        Me.Nif_PresentandorLabel.Name = "Nif_PresentandorLabel"
        Me.Nif_PresentandorLabel.Size = New System.Drawing.Size(103, 15)
        Me.Nif_PresentandorLabel.TabIndex = 417
        Me.Nif_PresentandorLabel.Text = "Nif Presentandor"
        '
        'Nombre_PresentadorLabel
        '
        Me.Nombre_PresentadorLabel.AutoSize = True
        Me.Nombre_PresentadorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_PresentadorLabel.Location = New System.Drawing.Point(30, 29)
        Me.Nombre_PresentadorLabel.Name = "Nombre_PresentadorLabel"
        Me.Nombre_PresentadorLabel.Size = New System.Drawing.Size(126, 15)
        Me.Nombre_PresentadorLabel.TabIndex = 416
        Me.Nombre_PresentadorLabel.Text = "Nombre Presentador"
        '
        'PresenterNameBox
        '
        Me.PresenterNameBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PresenterNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresenterNameBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenterNameBox.Location = New System.Drawing.Point(181, 26)
        Me.PresenterNameBox.Name = "NombrePresentandor"
        Me.PresenterNameBox.Size = New System.Drawing.Size(366, 21)
        Me.PresenterNameBox.TabIndex = 414
        Me.PresenterNameBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PresenterNameBox.Value = Nothing
        Me.PresenterNameBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = Appearance1
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(247, 12)
        Me.SalirButton.Name = "btnSalir"
        Me.SalirButton.PressedAppearance = Appearance1
        Me.SalirButton.Size = New System.Drawing.Size(138, 36)
        Me.SalirButton.TabIndex = 2
        Me.SalirButton.Text = "SALIR"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 281)
        Me.Panel1.TabIndex = 2
        '
        'FormVerDatosRemesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 357)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormVerDatosRemesa"
        Me.ShowInTaskbar = False
        Me.Text = "MEDIO DE COBRO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PresenterNameBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceSuffixBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BankAccountBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents OrdererNifBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents OrdererNameBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReceivingAgencyBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PresenterNifBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentFormBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentFormLabel As System.Windows.Forms.Label
    Friend WithEvents Terminal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents IBAN As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Pais As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MandateTypeBox As CapaUtil.TellaNoLabelFormat
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Sufijo_FacturacionLabel As System.Windows.Forms.Label
    Private WithEvents Cta_Bancaria_IngresoLabel As System.Windows.Forms.Label
    Private WithEvents Nif_OrdenanteLabel As System.Windows.Forms.Label
    Private WithEvents Nombre_OrdenanteLabel As System.Windows.Forms.Label
    Private WithEvents Agencia_ReceptoraLabel As System.Windows.Forms.Label
    Private WithEvents Nif_PresentandorLabel As System.Windows.Forms.Label
    Private WithEvents Nombre_PresentadorLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
