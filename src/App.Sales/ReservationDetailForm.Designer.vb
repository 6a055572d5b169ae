<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationDetailForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.HallValue = New System.Windows.Forms.Label
        Me.NotesValue = New CapaUtil.TellaNoLabelFormat
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.HallLabel = New System.Windows.Forms.Label
        Me.Tables10Value = New CapaUtil.TellaNoLabelFormat
        Me.Tables10Label = New System.Windows.Forms.Label
        Me.Tables8Value = New CapaUtil.TellaNoLabelFormat
        Me.Tables8Label = New System.Windows.Forms.Label
        Me.Tables6Value = New CapaUtil.TellaNoLabelFormat
        Me.Label8 = New System.Windows.Forms.Label
        Me.Tables5Value = New CapaUtil.TellaNoLabelFormat
        Me.Tables5Label = New System.Windows.Forms.Label
        Me.Tables4Value = New CapaUtil.TellaNoLabelFormat
        Me.Label6 = New System.Windows.Forms.Label
        Me.Tables2Value = New CapaUtil.TellaNoLabelFormat
        Me.Tables2Label = New System.Windows.Forms.Label
        Me.GuestCountValue = New CapaUtil.TellaNoLabelFormat
        Me.Label4 = New System.Windows.Forms.Label
        Me.TimeValue = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateValue = New CapaUtil.TellaNoLabelFormat
        Me.DateLabel = New System.Windows.Forms.Label
        Me.PhoneValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.ClientLabel = New System.Windows.Forms.Label
        Me.ClientNameLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DiscountValue = New CapaUtil.TellaNoLabelFormat
        Me.DiscountLabel = New System.Windows.Forms.Label
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 392)
        Me.PanelPie.Size = New System.Drawing.Size(621, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(621, 461)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'BtnSalir
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(436, 16)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(120, 35)
        Me.ExitButton.TabIndex = 55
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.DiscountValue)
        Me.ContentPanel.Controls.Add(Me.DiscountLabel)
        Me.ContentPanel.Controls.Add(Me.HallValue)
        Me.ContentPanel.Controls.Add(Me.NotesValue)
        Me.ContentPanel.Controls.Add(Me.NotesLabel)
        Me.ContentPanel.Controls.Add(Me.HallLabel)
        Me.ContentPanel.Controls.Add(Me.Tables10Value)
        Me.ContentPanel.Controls.Add(Me.Tables10Label)
        Me.ContentPanel.Controls.Add(Me.Tables8Value)
        Me.ContentPanel.Controls.Add(Me.Tables8Label)
        Me.ContentPanel.Controls.Add(Me.Tables6Value)
        Me.ContentPanel.Controls.Add(Me.Label8)
        Me.ContentPanel.Controls.Add(Me.Tables5Value)
        Me.ContentPanel.Controls.Add(Me.Tables5Label)
        Me.ContentPanel.Controls.Add(Me.Tables4Value)
        Me.ContentPanel.Controls.Add(Me.Label6)
        Me.ContentPanel.Controls.Add(Me.Tables2Value)
        Me.ContentPanel.Controls.Add(Me.Tables2Label)
        Me.ContentPanel.Controls.Add(Me.GuestCountValue)
        Me.ContentPanel.Controls.Add(Me.Label4)
        Me.ContentPanel.Controls.Add(Me.TimeValue)
        Me.ContentPanel.Controls.Add(Me.Label2)
        Me.ContentPanel.Controls.Add(Me.DateValue)
        Me.ContentPanel.Controls.Add(Me.DateLabel)
        Me.ContentPanel.Controls.Add(Me.PhoneValueLabel)
        Me.ContentPanel.Controls.Add(Me.ClientLabel)
        Me.ContentPanel.Controls.Add(Me.ClientNameLabel)
        Me.ContentPanel.Controls.Add(Me.Label3)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 5)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(609, 378)
        Me.ContentPanel.TabIndex = 58
        '
        'LblSalon
        '
        Me.HallValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HallValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HallValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HallValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HallValue.Location = New System.Drawing.Point(151, 73)
        Me.HallValue.Name = "LblSalon"
        Me.HallValue.Size = New System.Drawing.Size(440, 22)
        Me.HallValue.TabIndex = 55
        Me.HallValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNotas
        '
        Me.NotesValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NotesValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NotesValue.Location = New System.Drawing.Point(270, 133)
        Me.NotesValue.Name = "LblNotas"
        Me.NotesValue.Size = New System.Drawing.Size(320, 232)
        Me.NotesValue.TabIndex = 54
        Me.NotesValue.Value = Nothing
        Me.NotesValue.VerFechaLimite = New Date(CType(0, Long))
        Me.NotesValue.VerMoneda = True
        '
        'Label12
        '
        Me.NotesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NotesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesLabel.Location = New System.Drawing.Point(270, 103)
        Me.NotesLabel.Name = "Label12"
        Me.NotesLabel.Size = New System.Drawing.Size(137, 22)
        Me.NotesLabel.TabIndex = 53
        Me.NotesLabel.Text = "Notas"
        Me.NotesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.HallLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HallLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HallLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HallLabel.Location = New System.Drawing.Point(8, 73)
        Me.HallLabel.Name = "Label11"
        Me.HallLabel.Size = New System.Drawing.Size(137, 22)
        Me.HallLabel.TabIndex = 51
        Me.HallLabel.Text = "Salón"
        Me.HallLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa10
        '
        Me.Tables10Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables10Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables10Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tables10Value.Location = New System.Drawing.Point(150, 343)
        Me.Tables10Value.Name = "LblMesa10"
        Me.Tables10Value.Size = New System.Drawing.Size(99, 22)
        Me.Tables10Value.TabIndex = 50
        Me.Tables10Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tables10Value.Value = Nothing
        Me.Tables10Value.VerCeros = False
        Me.Tables10Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label10
        '
        Me.Tables10Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables10Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables10Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables10Label.Location = New System.Drawing.Point(7, 343)
        Me.Tables10Label.Name = "Label10"
        Me.Tables10Label.Size = New System.Drawing.Size(137, 22)
        Me.Tables10Label.TabIndex = 49
        Me.Tables10Label.Text = "Mesas de 10"
        Me.Tables10Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa8
        '
        Me.Tables8Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables8Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables8Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tables8Value.Location = New System.Drawing.Point(150, 313)
        Me.Tables8Value.Name = "LblMesa8"
        Me.Tables8Value.Size = New System.Drawing.Size(99, 22)
        Me.Tables8Value.TabIndex = 48
        Me.Tables8Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tables8Value.Value = Nothing
        Me.Tables8Value.VerCeros = False
        Me.Tables8Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label9
        '
        Me.Tables8Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables8Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables8Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables8Label.Location = New System.Drawing.Point(7, 313)
        Me.Tables8Label.Name = "Label9"
        Me.Tables8Label.Size = New System.Drawing.Size(137, 22)
        Me.Tables8Label.TabIndex = 47
        Me.Tables8Label.Text = "Mesas de 8"
        Me.Tables8Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa6
        '
        Me.Tables6Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables6Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tables6Value.Location = New System.Drawing.Point(150, 283)
        Me.Tables6Value.Name = "LblMesa6"
        Me.Tables6Value.Size = New System.Drawing.Size(99, 22)
        Me.Tables6Value.TabIndex = 46
        Me.Tables6Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tables6Value.Value = Nothing
        Me.Tables6Value.VerCeros = False
        Me.Tables6Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 283)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 22)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Mesas de 6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa5
        '
        Me.Tables5Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables5Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables5Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tables5Value.Location = New System.Drawing.Point(150, 253)
        Me.Tables5Value.Name = "LblMesa5"
        Me.Tables5Value.Size = New System.Drawing.Size(99, 22)
        Me.Tables5Value.TabIndex = 44
        Me.Tables5Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tables5Value.Value = Nothing
        Me.Tables5Value.VerCeros = False
        Me.Tables5Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label7
        '
        Me.Tables5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables5Label.Location = New System.Drawing.Point(7, 253)
        Me.Tables5Label.Name = "Label7"
        Me.Tables5Label.Size = New System.Drawing.Size(137, 22)
        Me.Tables5Label.TabIndex = 43
        Me.Tables5Label.Text = "Mesas de 5"
        Me.Tables5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa4
        '
        Me.Tables4Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tables4Value.Location = New System.Drawing.Point(150, 223)
        Me.Tables4Value.Name = "LblMesa4"
        Me.Tables4Value.Size = New System.Drawing.Size(99, 22)
        Me.Tables4Value.TabIndex = 42
        Me.Tables4Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tables4Value.Value = Nothing
        Me.Tables4Value.VerCeros = False
        Me.Tables4Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 22)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Mesas de 4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa2
        '
        Me.Tables2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tables2Value.Location = New System.Drawing.Point(150, 193)
        Me.Tables2Value.Name = "LblMesa2"
        Me.Tables2Value.Size = New System.Drawing.Size(99, 22)
        Me.Tables2Value.TabIndex = 40
        Me.Tables2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tables2Value.Value = Nothing
        Me.Tables2Value.VerCeros = False
        Me.Tables2Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Tables2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables2Label.Location = New System.Drawing.Point(7, 193)
        Me.Tables2Label.Name = "Label5"
        Me.Tables2Label.Size = New System.Drawing.Size(137, 22)
        Me.Tables2Label.TabIndex = 39
        Me.Tables2Label.Text = "Mesas de 2"
        Me.Tables2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblComensales
        '
        Me.GuestCountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GuestCountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GuestCountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GuestCountValue.Location = New System.Drawing.Point(150, 163)
        Me.GuestCountValue.Name = "LblComensales"
        Me.GuestCountValue.Size = New System.Drawing.Size(99, 22)
        Me.GuestCountValue.TabIndex = 38
        Me.GuestCountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GuestCountValue.Value = Nothing
        Me.GuestCountValue.VerCeros = False
        Me.GuestCountValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 22)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Comensales"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblHora
        '
        Me.TimeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TimeValue.Location = New System.Drawing.Point(150, 133)
        Me.TimeValue.Name = "LblHora"
        Me.TimeValue.Size = New System.Drawing.Size(100, 22)
        Me.TimeValue.TabIndex = 36
        Me.TimeValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TimeValue.Value = Nothing
        Me.TimeValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.TimeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 22)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Hora"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFecha
        '
        Me.DateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DateValue.Location = New System.Drawing.Point(151, 103)
        Me.DateValue.Name = "LblFecha"
        Me.DateValue.Size = New System.Drawing.Size(99, 22)
        Me.DateValue.TabIndex = 34
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DateValue.Value = Nothing
        Me.DateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.DateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(8, 103)
        Me.DateLabel.Name = "Label1"
        Me.DateLabel.Size = New System.Drawing.Size(137, 22)
        Me.DateLabel.TabIndex = 33
        Me.DateLabel.Text = "Fecha"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTelefono
        '
        Me.PhoneValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PhoneValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PhoneValueLabel.Location = New System.Drawing.Point(151, 43)
        Me.PhoneValueLabel.Name = "LblTelefono"
        Me.PhoneValueLabel.Size = New System.Drawing.Size(152, 22)
        Me.PhoneValueLabel.TabIndex = 32
        Me.PhoneValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PhoneValueLabel.Value = Nothing
        Me.PhoneValueLabel.VerCeros = False
        Me.PhoneValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblCodCliente
        '
        Me.ClientLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.Location = New System.Drawing.Point(8, 13)
        Me.ClientLabel.Name = "LblCodCliente"
        Me.ClientLabel.Size = New System.Drawing.Size(137, 22)
        Me.ClientLabel.TabIndex = 28
        Me.ClientLabel.Text = "Cliente"
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNomCliente
        '
        Me.ClientNameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNameLabel.Location = New System.Drawing.Point(150, 13)
        Me.ClientNameLabel.Name = "LblNomCliente"
        Me.ClientNameLabel.Size = New System.Drawing.Size(440, 22)
        Me.ClientNameLabel.TabIndex = 12
        Me.ClientNameLabel.Text = "TARJETA ANÓNIMA / FULANITO DE TAL"
        Me.ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 22)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Teléfono"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDescuento
        '
        Me.DiscountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DiscountValue.Location = New System.Drawing.Point(514, 43)
        Me.DiscountValue.Name = "LblDescuento"
        Me.DiscountValue.Size = New System.Drawing.Size(76, 22)
        Me.DiscountValue.TabIndex = 57
        Me.DiscountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountValue.Value = Nothing
        Me.DiscountValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DiscountValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.DiscountValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label13
        '
        Me.DiscountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountLabel.Location = New System.Drawing.Point(371, 43)
        Me.DiscountLabel.Name = "Label13"
        Me.DiscountLabel.Size = New System.Drawing.Size(137, 22)
        Me.DiscountLabel.TabIndex = 56
        Me.DiscountLabel.Text = "% Descuento"
        Me.DiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvConsultaDatosReserva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 461)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvConsultaDatosReserva"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA RESERVA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GuestCountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents Tables2Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables2Label As System.Windows.Forms.Label
    Friend WithEvents NotesValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents HallLabel As System.Windows.Forms.Label
    Friend WithEvents Tables10Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables10Label As System.Windows.Forms.Label
    Friend WithEvents Tables8Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables8Label As System.Windows.Forms.Label
    Friend WithEvents Tables6Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tables5Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables5Label As System.Windows.Forms.Label
    Friend WithEvents Tables4Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HallValue As System.Windows.Forms.Label
    Friend WithEvents DiscountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
End Class
