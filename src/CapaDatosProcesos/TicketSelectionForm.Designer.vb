<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TicketSelectionForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.DeliveryNoteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CorrectiveInvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TicketMesaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TicketBarraButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FacturaMesaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        Me.ButtonPanel.AutoSize = True
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.DeliveryNoteButton)
        Me.ButtonPanel.Controls.Add(Me.CorrectiveInvoiceButton)
        Me.ButtonPanel.Controls.Add(Me.TicketMesaButton)
        Me.ButtonPanel.Controls.Add(Me.TicketBarraButton)
        Me.ButtonPanel.Controls.Add(Me.FacturaMesaButton)
        Me.ButtonPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPanel.Location = New System.Drawing.Point(6, 7)
        Me.ButtonPanel.Name = "Panel1"
        Me.ButtonPanel.Size = New System.Drawing.Size(840, 80)
        Me.ButtonPanel.TabIndex = 17
        '
        'DeliveryNoteButton
        '
        Me.DeliveryNoteButton.Appearance = Appearance1
        Me.DeliveryNoteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteButton.ConHover = True
        Me.DeliveryNoteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeliveryNoteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.derecha
        Me.DeliveryNoteButton.Image = Nothing
        Me.DeliveryNoteButton.Location = New System.Drawing.Point(675, 13)
        Me.DeliveryNoteButton.Name = "Funcion5"
        Me.DeliveryNoteButton.PressedAppearance = Appearance1
        Me.DeliveryNoteButton.Size = New System.Drawing.Size(145, 52)
        Me.DeliveryNoteButton.TabIndex = 22
        Me.DeliveryNoteButton.Text = "Albarán"
        Me.DeliveryNoteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeliveryNoteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CorrectiveInvoiceButton
        '
        Me.CorrectiveInvoiceButton.Appearance = Appearance2
        Me.CorrectiveInvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.CorrectiveInvoiceButton.ConHover = True
        Me.CorrectiveInvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CorrectiveInvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrectiveInvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.derecha
        Me.CorrectiveInvoiceButton.Image = Nothing
        Me.CorrectiveInvoiceButton.Location = New System.Drawing.Point(510, 13)
        Me.CorrectiveInvoiceButton.Name = "Funcion4"
        Me.CorrectiveInvoiceButton.PressedAppearance = Appearance2
        Me.CorrectiveInvoiceButton.Size = New System.Drawing.Size(145, 52)
        Me.CorrectiveInvoiceButton.TabIndex = 21
        Me.CorrectiveInvoiceButton.Text = "Factura Rectificativa"
        Me.CorrectiveInvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CorrectiveInvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TicketMesaButton
        '
        Me.TicketMesaButton.Appearance = Appearance3
        Me.TicketMesaButton.BackColor = System.Drawing.Color.Transparent
        Me.TicketMesaButton.ConHover = True
        Me.TicketMesaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TicketMesaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketMesaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.derecha
        Me.TicketMesaButton.Image = Nothing
        Me.TicketMesaButton.Location = New System.Drawing.Point(180, 13)
        Me.TicketMesaButton.Name = "Funcion2"
        Me.TicketMesaButton.PressedAppearance = Appearance3
        Me.TicketMesaButton.Size = New System.Drawing.Size(145, 52)
        Me.TicketMesaButton.TabIndex = 19
        Me.TicketMesaButton.Text = "Ticket de Mesa"
        Me.TicketMesaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TicketMesaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TicketBarraButton
        '
        Me.TicketBarraButton.Appearance = Appearance4
        Me.TicketBarraButton.BackColor = System.Drawing.Color.Transparent
        Me.TicketBarraButton.ConHover = True
        Me.TicketBarraButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TicketBarraButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketBarraButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.derecha
        Me.TicketBarraButton.Image = Nothing
        Me.TicketBarraButton.Location = New System.Drawing.Point(15, 13)
        Me.TicketBarraButton.Name = "Funcion1"
        Me.TicketBarraButton.PressedAppearance = Appearance4
        Me.TicketBarraButton.Size = New System.Drawing.Size(145, 52)
        Me.TicketBarraButton.TabIndex = 18
        Me.TicketBarraButton.Text = "Ticket de Barra"
        Me.TicketBarraButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TicketBarraButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FacturaMesaButton
        '
        Me.FacturaMesaButton.Appearance = Appearance5
        Me.FacturaMesaButton.BackColor = System.Drawing.Color.Transparent
        Me.FacturaMesaButton.ConHover = True
        Me.FacturaMesaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FacturaMesaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacturaMesaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.derecha
        Me.FacturaMesaButton.Image = Nothing
        Me.FacturaMesaButton.Location = New System.Drawing.Point(345, 13)
        Me.FacturaMesaButton.Name = "Funcion3"
        Me.FacturaMesaButton.PressedAppearance = Appearance5
        Me.FacturaMesaButton.Size = New System.Drawing.Size(145, 52)
        Me.FacturaMesaButton.TabIndex = 20
        Me.FacturaMesaButton.Text = "Factura de Mesa"
        Me.FacturaMesaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FacturaMesaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TicketSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(853, 94)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(600, 180)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTpvSelecTicFac"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents TicketMesaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TicketBarraButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FacturaMesaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CorrectiveInvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveryNoteButton As CapaUtil.TellaNoBotonSinFoco
End Class
