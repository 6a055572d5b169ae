<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeCreditForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NameValue2 = New System.Windows.Forms.Label()
        Me.NameCaption2 = New System.Windows.Forms.Label()
        Me.ExitButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.IdentityPanel = New System.Windows.Forms.Panel()
        Me.CodeValue2 = New System.Windows.Forms.Label()
        Me.EmployeeCaption2 = New System.Windows.Forms.Label()
        Me.CreditPanel2 = New System.Windows.Forms.Panel()
        Me.ConsumedTodayValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTodayCaption2 = New System.Windows.Forms.Label()
        Me.PendingCreditValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.MaxCreditValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.ConsumedTodayCaption2 = New System.Windows.Forms.Label()
        Me.AvailableQuarterlyCaption2 = New System.Windows.Forms.Label()
        Me.AvailableQuarterlyValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTodayValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.CreditDetailTitle2 = New System.Windows.Forms.Label()
        Me.ConsumedQuarterlyCaption2 = New System.Windows.Forms.Label()
        Me.MaxQuarterlyCaption2 = New System.Windows.Forms.Label()
        Me.StatusPanel2 = New System.Windows.Forms.Panel()
        Me.ReaderMessage2 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.IdentityPanel.SuspendLayout()
        Me.CreditPanel2.SuspendLayout()
        Me.StatusPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton2)
        Me.PanelPie.Location = New System.Drawing.Point(0, 402)
        Me.PanelPie.Size = New System.Drawing.Size(576, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.StatusPanel2)
        Me.PanelPpal.Controls.Add(Me.CreditPanel2)
        Me.PanelPpal.Controls.Add(Me.IdentityPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(576, 471)
        Me.PanelPpal.Controls.SetChildIndex(Me.IdentityPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CreditPanel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusPanel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Nombre
        '
        Me.NameValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NameValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameValue2.Location = New System.Drawing.Point(119, 55)
        Me.NameValue2.Name = "Nombre"
        Me.NameValue2.Size = New System.Drawing.Size(416, 22)
        Me.NameValue2.TabIndex = 58
        Me.NameValue2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.NameCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameCaption2.Location = New System.Drawing.Point(13, 56)
        Me.NameCaption2.Name = "Label3"
        Me.NameCaption2.Size = New System.Drawing.Size(100, 21)
        Me.NameCaption2.TabIndex = 54
        Me.NameCaption2.Text = "Nombre"
        Me.NameCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Salir
        '
        Me.ExitButton2.Appearance = appearance1
        Me.ExitButton2.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton2.ConHover = True
        Me.ExitButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton2.Image = Nothing
        Me.ExitButton2.Location = New System.Drawing.Point(54, 13)
        Me.ExitButton2.Name = "Salir"
        Me.ExitButton2.PressedAppearance = appearance1
        Me.ExitButton2.Size = New System.Drawing.Size(140, 40)
        Me.ExitButton2.TabIndex = 53
        Me.ExitButton2.Text = "Salir"
        Me.ExitButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel3
        '
        Me.IdentityPanel.BackColor = System.Drawing.Color.White
        Me.IdentityPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdentityPanel.Controls.Add(Me.CodeValue2)
        Me.IdentityPanel.Controls.Add(Me.EmployeeCaption2)
        Me.IdentityPanel.Controls.Add(Me.NameValue2)
        Me.IdentityPanel.Controls.Add(Me.NameCaption2)
        Me.IdentityPanel.Location = New System.Drawing.Point(7, 7)
        Me.IdentityPanel.Name = "Panel3"
        Me.IdentityPanel.Size = New System.Drawing.Size(560, 97)
        Me.IdentityPanel.TabIndex = 34
        '
        'Codigo
        '
        Me.CodeValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeValue2.Location = New System.Drawing.Point(119, 18)
        Me.CodeValue2.Name = "Codigo"
        Me.CodeValue2.Size = New System.Drawing.Size(97, 22)
        Me.CodeValue2.TabIndex = 65
        Me.CodeValue2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.EmployeeCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeCaption2.Location = New System.Drawing.Point(13, 19)
        Me.EmployeeCaption2.Name = "Label7"
        Me.EmployeeCaption2.Size = New System.Drawing.Size(100, 21)
        Me.EmployeeCaption2.TabIndex = 55
        Me.EmployeeCaption2.Text = "Empleado"
        Me.EmployeeCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.CreditPanel2.BackColor = System.Drawing.Color.White
        Me.CreditPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditPanel2.Controls.Add(Me.ConsumedTodayValue2)
        Me.CreditPanel2.Controls.Add(Me.AvailableTodayCaption2)
        Me.CreditPanel2.Controls.Add(Me.PendingCreditValue2)
        Me.CreditPanel2.Controls.Add(Me.MaxCreditValue2)
        Me.CreditPanel2.Controls.Add(Me.ConsumedTodayCaption2)
        Me.CreditPanel2.Controls.Add(Me.AvailableQuarterlyCaption2)
        Me.CreditPanel2.Controls.Add(Me.AvailableQuarterlyValue2)
        Me.CreditPanel2.Controls.Add(Me.AvailableTodayValue2)
        Me.CreditPanel2.Controls.Add(Me.CreditDetailTitle2)
        Me.CreditPanel2.Controls.Add(Me.ConsumedQuarterlyCaption2)
        Me.CreditPanel2.Controls.Add(Me.MaxQuarterlyCaption2)
        Me.CreditPanel2.Location = New System.Drawing.Point(7, 108)
        Me.CreditPanel2.Name = "Panel4"
        Me.CreditPanel2.Size = New System.Drawing.Size(560, 226)
        Me.CreditPanel2.TabIndex = 35
        '
        'ImporteConsumidoEnEldia
        '
        Me.ConsumedTodayValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConsumedTodayValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConsumedTodayValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsumedTodayValue2.ForeColor = System.Drawing.Color.Black
        Me.ConsumedTodayValue2.Location = New System.Drawing.Point(328, 141)
        Me.ConsumedTodayValue2.Name = "ImporteConsumidoEnEldia"
        Me.ConsumedTodayValue2.Size = New System.Drawing.Size(160, 22)
        Me.ConsumedTodayValue2.TabIndex = 56
        Me.ConsumedTodayValue2.Text = "4,00 €"
        Me.ConsumedTodayValue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConsumedTodayValue2.Value = 4D
        Me.ConsumedTodayValue2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ConsumedTodayValue2.VerFechaLimite = New Date(CType(0, Long))
        Me.ConsumedTodayValue2.VerMoneda = True
        '
        'Label4
        '
        Me.AvailableTodayCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTodayCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableTodayCaption2.ForeColor = System.Drawing.Color.Black
        Me.AvailableTodayCaption2.Location = New System.Drawing.Point(62, 176)
        Me.AvailableTodayCaption2.Name = "Label4"
        Me.AvailableTodayCaption2.Size = New System.Drawing.Size(249, 22)
        Me.AvailableTodayCaption2.TabIndex = 55
        Me.AvailableTodayCaption2.Text = "Importe Disponible hoy Fecha"
        Me.AvailableTodayCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Total_Credito_Pendiente
        '
        Me.PendingCreditValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingCreditValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingCreditValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingCreditValue2.ForeColor = System.Drawing.Color.Black
        Me.PendingCreditValue2.Location = New System.Drawing.Point(328, 79)
        Me.PendingCreditValue2.Name = "Total_Credito_Pendiente"
        Me.PendingCreditValue2.Size = New System.Drawing.Size(160, 22)
        Me.PendingCreditValue2.TabIndex = 54
        Me.PendingCreditValue2.Text = "2,00 €"
        Me.PendingCreditValue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PendingCreditValue2.Value = 2D
        Me.PendingCreditValue2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingCreditValue2.VerFechaLimite = New Date(CType(0, Long))
        Me.PendingCreditValue2.VerMoneda = True
        '
        'Imp_Max_Credito
        '
        Me.MaxCreditValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaxCreditValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxCreditValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxCreditValue2.ForeColor = System.Drawing.Color.Black
        Me.MaxCreditValue2.Location = New System.Drawing.Point(328, 49)
        Me.MaxCreditValue2.Name = "Imp_Max_Credito"
        Me.MaxCreditValue2.Size = New System.Drawing.Size(160, 22)
        Me.MaxCreditValue2.TabIndex = 53
        Me.MaxCreditValue2.Text = "1,00 €"
        Me.MaxCreditValue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaxCreditValue2.Value = 1D
        Me.MaxCreditValue2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.MaxCreditValue2.VerFechaLimite = New Date(CType(0, Long))
        Me.MaxCreditValue2.VerMoneda = True
        '
        'Label2
        '
        Me.ConsumedTodayCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConsumedTodayCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsumedTodayCaption2.ForeColor = System.Drawing.Color.Black
        Me.ConsumedTodayCaption2.Location = New System.Drawing.Point(62, 141)
        Me.ConsumedTodayCaption2.Name = "Label2"
        Me.ConsumedTodayCaption2.Size = New System.Drawing.Size(249, 22)
        Me.ConsumedTodayCaption2.TabIndex = 52
        Me.ConsumedTodayCaption2.Text = "Importe Consumido hoy Fecha"
        Me.ConsumedTodayCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.AvailableQuarterlyCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableQuarterlyCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableQuarterlyCaption2.ForeColor = System.Drawing.Color.Black
        Me.AvailableQuarterlyCaption2.Location = New System.Drawing.Point(62, 111)
        Me.AvailableQuarterlyCaption2.Name = "Label1"
        Me.AvailableQuarterlyCaption2.Size = New System.Drawing.Size(249, 22)
        Me.AvailableQuarterlyCaption2.TabIndex = 51
        Me.AvailableQuarterlyCaption2.Text = "Importe Disponible Trimestral"
        Me.AvailableQuarterlyCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Imp_Disponible_trimestral
        '
        Me.AvailableQuarterlyValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableQuarterlyValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableQuarterlyValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableQuarterlyValue2.ForeColor = System.Drawing.Color.Black
        Me.AvailableQuarterlyValue2.Location = New System.Drawing.Point(328, 111)
        Me.AvailableQuarterlyValue2.Name = "Imp_Disponible_trimestral"
        Me.AvailableQuarterlyValue2.Size = New System.Drawing.Size(160, 22)
        Me.AvailableQuarterlyValue2.TabIndex = 40
        Me.AvailableQuarterlyValue2.Text = "8,00 €"
        Me.AvailableQuarterlyValue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AvailableQuarterlyValue2.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        Me.AvailableQuarterlyValue2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AvailableQuarterlyValue2.VerFechaLimite = New Date(CType(0, Long))
        Me.AvailableQuarterlyValue2.VerMoneda = True
        '
        'Imp_Disponible_Hoy
        '
        Me.AvailableTodayValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTodayValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTodayValue2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableTodayValue2.ForeColor = System.Drawing.Color.Black
        Me.AvailableTodayValue2.Location = New System.Drawing.Point(328, 176)
        Me.AvailableTodayValue2.Name = "Imp_Disponible_Hoy"
        Me.AvailableTodayValue2.Size = New System.Drawing.Size(160, 22)
        Me.AvailableTodayValue2.TabIndex = 39
        Me.AvailableTodayValue2.Text = "8,00 €"
        Me.AvailableTodayValue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AvailableTodayValue2.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        Me.AvailableTodayValue2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AvailableTodayValue2.VerFechaLimite = New Date(CType(0, Long))
        Me.AvailableTodayValue2.VerMoneda = True
        '
        'Label8
        '
        Me.CreditDetailTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditDetailTitle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditDetailTitle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CreditDetailTitle2.Location = New System.Drawing.Point(3, 4)
        Me.CreditDetailTitle2.Name = "Label8"
        Me.CreditDetailTitle2.Size = New System.Drawing.Size(552, 22)
        Me.CreditDetailTitle2.TabIndex = 37
        Me.CreditDetailTitle2.Text = "Detalle Crédito"
        Me.CreditDetailTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.ConsumedQuarterlyCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConsumedQuarterlyCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsumedQuarterlyCaption2.ForeColor = System.Drawing.Color.Black
        Me.ConsumedQuarterlyCaption2.Location = New System.Drawing.Point(62, 79)
        Me.ConsumedQuarterlyCaption2.Name = "Label12"
        Me.ConsumedQuarterlyCaption2.Size = New System.Drawing.Size(249, 22)
        Me.ConsumedQuarterlyCaption2.TabIndex = 24
        Me.ConsumedQuarterlyCaption2.Text = "Importe Consumido Trimestral"
        Me.ConsumedQuarterlyCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.MaxQuarterlyCaption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxQuarterlyCaption2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxQuarterlyCaption2.ForeColor = System.Drawing.Color.Black
        Me.MaxQuarterlyCaption2.Location = New System.Drawing.Point(62, 49)
        Me.MaxQuarterlyCaption2.Name = "Label13"
        Me.MaxQuarterlyCaption2.Size = New System.Drawing.Size(249, 22)
        Me.MaxQuarterlyCaption2.TabIndex = 25
        Me.MaxQuarterlyCaption2.Text = "Importe Saldo Máximo Trimestral"
        Me.MaxQuarterlyCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.StatusPanel2.BackColor = System.Drawing.Color.White
        Me.StatusPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusPanel2.Controls.Add(Me.ReaderMessage2)
        Me.StatusPanel2.Location = New System.Drawing.Point(7, 340)
        Me.StatusPanel2.Name = "Panel1"
        Me.StatusPanel2.Size = New System.Drawing.Size(560, 56)
        Me.StatusPanel2.TabIndex = 36
        '
        'Label5
        '
        Me.ReaderMessage2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReaderMessage2.ForeColor = System.Drawing.Color.Maroon
        Me.ReaderMessage2.Location = New System.Drawing.Point(13, 19)
        Me.ReaderMessage2.Name = "Label5"
        Me.ReaderMessage2.Size = New System.Drawing.Size(531, 21)
        Me.ReaderMessage2.TabIndex = 55
        Me.ReaderMessage2.Text = "Sitúe la Tarjeta en el Lector Para Consultar el Crédito."
        Me.ReaderMessage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTpvMostrarDatosCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 471)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvMostrarDatosCliente"
        Me.ShowInTaskbar = False
        Me.Text = "CRÉDITO EMPLEADOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.IdentityPanel.ResumeLayout(False)
        Me.CreditPanel2.ResumeLayout(False)
        Me.StatusPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NameCaption2 As Label
    Friend WithEvents IdentityPanel As Panel
    Friend WithEvents CreditPanel2 As Panel
    Friend WithEvents CreditDetailTitle2 As Label
    Friend WithEvents ConsumedQuarterlyCaption2 As Label
    Friend WithEvents MaxQuarterlyCaption2 As Label
    Friend WithEvents ExitButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmployeeCaption2 As Label
    Friend WithEvents NameValue2 As Label
    Friend WithEvents CodeValue2 As Label
    Friend WithEvents AvailableQuarterlyValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTodayValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingCreditValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MaxCreditValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ConsumedTodayCaption2 As Label
    Friend WithEvents AvailableQuarterlyCaption2 As Label
    Friend WithEvents StatusPanel2 As Panel
    Friend WithEvents ReaderMessage2 As Label
    Friend WithEvents ConsumedTodayValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTodayCaption2 As Label
End Class
