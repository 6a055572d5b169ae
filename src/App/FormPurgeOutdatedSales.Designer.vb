<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurgeOutdatedSales
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateInfoLabel As System.Windows.Forms.Label
    Friend WithEvents PickDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeadlineLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SalesDeliveryNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CancellationsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TicketBaiRecordsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VeriFactuRecordsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ManagementInvoicesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PosInvoicesCheck As CapaUtil.TellaNoEditorCheck
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SalesDeliveryNotesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CancellationsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.TicketBaiRecordsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.VeriFactuRecordsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ManagementInvoicesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PosInvoicesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PickDateButton = New CapaUtil.TellaNoBotonClick()
        Me.DeadlineLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateInfoLabel = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 335)
        Me.PanelPie.Size = New System.Drawing.Size(648, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(648, 404)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(17, 23)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(294, 19)
        Label2.TabIndex = 417
        Label2.Text = "Borrar datos hasta la fecha (incluida):"
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance30
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(409, 18)
        Me.DeleteButton.Name = "btn_borrar"
        Me.DeleteButton.PressedAppearance = Appearance30
        Me.DeleteButton.Size = New System.Drawing.Size(157, 30)
        Me.DeleteButton.TabIndex = 14
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance31
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 18)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance31
        Me.ExitButton.Size = New System.Drawing.Size(157, 30)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SalesDeliveryNotesCheck)
        Me.Panel1.Controls.Add(Me.CancellationsCheck)
        Me.Panel1.Controls.Add(Me.TicketBaiRecordsCheck)
        Me.Panel1.Controls.Add(Me.VeriFactuRecordsCheck)
        Me.Panel1.Controls.Add(Me.ManagementInvoicesCheck)
        Me.Panel1.Controls.Add(Me.PosInvoicesCheck)
        Me.Panel1.Controls.Add(Me.PickDateButton)
        Me.Panel1.Controls.Add(Me.DeadlineLabel)
        Me.Panel1.Controls.Add(Me.DateInfoLabel)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(642, 329)
        Me.Panel1.TabIndex = 70
        '
        'SalesDeliveryNotesCheck
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SalesDeliveryNotesCheck.Appearance = Appearance25
        Me.SalesDeliveryNotesCheck.BackColor = System.Drawing.Color.Transparent
        Me.SalesDeliveryNotesCheck.BitArray = CType(1, Short)
        Me.SalesDeliveryNotesCheck.BitAsociado = CType(0, Byte)
        Me.SalesDeliveryNotesCheck.BloquearEdicion = False
        Me.SalesDeliveryNotesCheck.Checked = True
        Me.SalesDeliveryNotesCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SalesDeliveryNotesCheck.Location = New System.Drawing.Point(43, 205)
        Me.SalesDeliveryNotesCheck.Name = "checkAlbaranesVenta"
        Me.SalesDeliveryNotesCheck.Size = New System.Drawing.Size(328, 25)
        Me.SalesDeliveryNotesCheck.TabIndex = 426
        Me.SalesDeliveryNotesCheck.Text = "Albaranes de venta de gestión"
        '
        'CancellationsCheck
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CancellationsCheck.Appearance = Appearance26
        Me.CancellationsCheck.BackColor = System.Drawing.Color.Transparent
        Me.CancellationsCheck.BitArray = CType(1, Short)
        Me.CancellationsCheck.BitAsociado = CType(0, Byte)
        Me.CancellationsCheck.BloquearEdicion = False
        Me.CancellationsCheck.Checked = True
        Me.CancellationsCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CancellationsCheck.Location = New System.Drawing.Point(43, 175)
        Me.CancellationsCheck.Name = "checkAnulaciones"
        Me.CancellationsCheck.Size = New System.Drawing.Size(328, 25)
        Me.CancellationsCheck.TabIndex = 425
        Me.CancellationsCheck.Text = "Anulaciones"
        '
        'TicketBaiRecordsCheck
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TicketBaiRecordsCheck.Appearance = Appearance27
        Me.TicketBaiRecordsCheck.BackColor = System.Drawing.Color.Transparent
        Me.TicketBaiRecordsCheck.BitArray = CType(1, Short)
        Me.TicketBaiRecordsCheck.BitAsociado = CType(0, Byte)
        Me.TicketBaiRecordsCheck.BloquearEdicion = False
        Me.TicketBaiRecordsCheck.Checked = True
        Me.TicketBaiRecordsCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TicketBaiRecordsCheck.Location = New System.Drawing.Point(43, 145)
        Me.TicketBaiRecordsCheck.Name = "checkRegistrosTicketBai"
        Me.TicketBaiRecordsCheck.Size = New System.Drawing.Size(328, 25)
        Me.TicketBaiRecordsCheck.TabIndex = 424
        Me.TicketBaiRecordsCheck.Text = "Registros TicketBai"
        '
        'VeriFactuRecordsCheck
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Transparent
        Me.VeriFactuRecordsCheck.Appearance = Appearance28
        Me.VeriFactuRecordsCheck.BackColor = System.Drawing.Color.Transparent
        Me.VeriFactuRecordsCheck.BitArray = CType(1, Short)
        Me.VeriFactuRecordsCheck.BitAsociado = CType(0, Byte)
        Me.VeriFactuRecordsCheck.BloquearEdicion = False
        Me.VeriFactuRecordsCheck.Checked = True
        Me.VeriFactuRecordsCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VeriFactuRecordsCheck.Location = New System.Drawing.Point(43, 115)
        Me.VeriFactuRecordsCheck.Name = "checkRegistrosVeriFactu"
        Me.VeriFactuRecordsCheck.Size = New System.Drawing.Size(328, 25)
        Me.VeriFactuRecordsCheck.TabIndex = 423
        Me.VeriFactuRecordsCheck.Text = "Registros Verifactu"
        '
        'ManagementInvoicesCheck
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ManagementInvoicesCheck.Appearance = Appearance29
        Me.ManagementInvoicesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ManagementInvoicesCheck.BitArray = CType(1, Short)
        Me.ManagementInvoicesCheck.BitAsociado = CType(0, Byte)
        Me.ManagementInvoicesCheck.BloquearEdicion = False
        Me.ManagementInvoicesCheck.Checked = True
        Me.ManagementInvoicesCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ManagementInvoicesCheck.Location = New System.Drawing.Point(43, 85)
        Me.ManagementInvoicesCheck.Name = "checkFraGestion"
        Me.ManagementInvoicesCheck.Size = New System.Drawing.Size(328, 25)
        Me.ManagementInvoicesCheck.TabIndex = 422
        Me.ManagementInvoicesCheck.Text = "Facturas de gestión"
        '
        'PosInvoicesCheck
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PosInvoicesCheck.Appearance = Appearance32
        Me.PosInvoicesCheck.BackColor = System.Drawing.Color.Transparent
        Me.PosInvoicesCheck.BitArray = CType(1, Short)
        Me.PosInvoicesCheck.BitAsociado = CType(0, Byte)
        Me.PosInvoicesCheck.BloquearEdicion = False
        Me.PosInvoicesCheck.Checked = True
        Me.PosInvoicesCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PosInvoicesCheck.Location = New System.Drawing.Point(43, 55)
        Me.PosInvoicesCheck.Name = "checkFraTPV"
        Me.PosInvoicesCheck.Size = New System.Drawing.Size(328, 25)
        Me.PosInvoicesCheck.TabIndex = 421
        Me.PosInvoicesCheck.Text = "Facturas y albaranes de TPV"
        '
        'PickDateButton
        '
        Me.PickDateButton.BackColor = System.Drawing.Color.Transparent
        Me.PickDateButton.CausesValidation = False
        Me.PickDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PickDateButton.Location = New System.Drawing.Point(443, 21)
        Me.PickDateButton.Name = "BuscarFec2"
        Me.PickDateButton.Size = New System.Drawing.Size(46, 23)
        Me.PickDateButton.TabIndex = 419
        Me.PickDateButton.TabStop = False
        Me.PickDateButton.Tag = "2"
        Me.PickDateButton.Text = ". . ."
        Me.PickDateButton.UseVisualStyleBackColor = False
        '
        'DeadlineLabel
        '
        Me.DeadlineLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeadlineLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeadlineLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeadlineLabel.Location = New System.Drawing.Point(320, 21)
        Me.DeadlineLabel.Name = "FechaFinal"
        Me.DeadlineLabel.Size = New System.Drawing.Size(117, 23)
        Me.DeadlineLabel.TabIndex = 420
        Me.DeadlineLabel.Text = "99/99/9999"
        Me.DeadlineLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeadlineLabel.Value = "99/99/9999"
        Me.DeadlineLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateInfoLabel
        '
        Me.DateInfoLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateInfoLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateInfoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DateInfoLabel.Location = New System.Drawing.Point(13, 249)
        Me.DateInfoLabel.Name = "LblInfoFechas"
        Me.DateInfoLabel.Size = New System.Drawing.Size(619, 72)
        Me.DateInfoLabel.TabIndex = 418
        Me.DateInfoLabel.Text = "Debe asegurarse que la fecha de borrado cumple la legislación vigente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se recomien" &
            "da realizar una copia de seguridad antes de realizar el borrado."
        '
        'FormPurgeOutdatedSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 404)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormBorradorVentasFueraPlazo"
        Me.ShowInTaskbar = False
        Me.Text = "BORRADOR DE VENTAS FUERA DE PLAZO FISCAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
