<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClosingEmailReportForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AnulacionesMesa = New CapaUtil.TellaNoEditorCheck()
        Me.AnulacionesBarra = New CapaUtil.TellaNoEditorCheck()
        Me.AnulacionesTotal = New CapaUtil.TellaNoEditorCheck()
        Me.InvitacionesTotal = New CapaUtil.TellaNoEditorCheck()
        Me.InvitacionesMesa = New CapaUtil.TellaNoEditorCheck()
        Me.InvitacionesBarra = New CapaUtil.TellaNoEditorCheck()
        Me.ResumenPorSalones = New CapaUtil.TellaNoEditorCheck()
        Me.VentasPorEmpleado = New CapaUtil.TellaNoEditorCheck()
        Me.ProduccionTotal = New CapaUtil.TellaNoEditorCheck()
        Me.ProduccionAlbaranes = New CapaUtil.TellaNoEditorCheck()
        Me.ProduccionMesa = New CapaUtil.TellaNoEditorCheck()
        Me.ProduccionBarra = New CapaUtil.TellaNoEditorCheck()
        Me.ImporteTotalCaja = New CapaUtil.TellaNoEditorCheck()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TerminalLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.TerminalSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblEmailDestinatario = New System.Windows.Forms.Label()
        Me.Email_Destinatario = New CapaUtil.TellaNoEditorTexto()
        Me.OptionsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.RevenueProductionPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanelInvitacionesAnulaciones = New System.Windows.Forms.FlowLayoutPanel()
        Me.EfectivoCajonAutomatico = New CapaUtil.TellaNoEditorCheck()
        Me.ResumenTotalCierresCentralizados = New CapaUtil.TellaNoEditorCheck()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig_InformeEmailPersonalizadoCierre()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Email_Destinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsFlowPanel.SuspendLayout()
        Me.RevenueProductionPanel.SuspendLayout()
        Me.FlowLayoutPanelInvitacionesAnulaciones.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(722, 415)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'AnulacionesMesa
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.ForeColor = System.Drawing.Color.Black
        Me.AnulacionesMesa.Appearance = Appearance16
        Me.AnulacionesMesa.BackColor = System.Drawing.Color.Transparent
        Me.AnulacionesMesa.BitAsociado = 0
        Me.AnulacionesMesa.BloquearEdicion = False
        Me.AnulacionesMesa.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AnulacionesMesa", True))
        Me.AnulacionesMesa.Location = New System.Drawing.Point(3, 95)
        Me.AnulacionesMesa.Name = "AnulacionesMesa"
        Me.AnulacionesMesa.Size = New System.Drawing.Size(170, 17)
        Me.AnulacionesMesa.TabIndex = 471
        Me.AnulacionesMesa.Text = "Anulaciones Mesa"
        '
        'AnulacionesBarra
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.ForeColor = System.Drawing.Color.Black
        Me.AnulacionesBarra.Appearance = Appearance21
        Me.AnulacionesBarra.BackColor = System.Drawing.Color.Transparent
        Me.AnulacionesBarra.BitAsociado = 0
        Me.AnulacionesBarra.BloquearEdicion = False
        Me.AnulacionesBarra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AnulacionesBarra", True))
        Me.AnulacionesBarra.Location = New System.Drawing.Point(3, 72)
        Me.AnulacionesBarra.Name = "AnulacionesBarra"
        Me.AnulacionesBarra.Size = New System.Drawing.Size(170, 17)
        Me.AnulacionesBarra.TabIndex = 470
        Me.AnulacionesBarra.Text = "Anulaciones Barra"
        '
        'AnulacionesTotal
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance22.ForeColor = System.Drawing.Color.Black
        Me.AnulacionesTotal.Appearance = Appearance22
        Me.AnulacionesTotal.BackColor = System.Drawing.Color.Transparent
        Me.AnulacionesTotal.BitAsociado = 0
        Me.AnulacionesTotal.BloquearEdicion = False
        Me.AnulacionesTotal.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AnulacionesTotal", True))
        Me.AnulacionesTotal.Location = New System.Drawing.Point(3, 118)
        Me.AnulacionesTotal.Name = "AnulacionesTotal"
        Me.AnulacionesTotal.Size = New System.Drawing.Size(170, 17)
        Me.AnulacionesTotal.TabIndex = 466
        Me.AnulacionesTotal.Text = "Anulaciones Total"
        '
        'InvitacionesTotal
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance23.ForeColor = System.Drawing.Color.Black
        Me.InvitacionesTotal.Appearance = Appearance23
        Me.InvitacionesTotal.BackColor = System.Drawing.Color.Transparent
        Me.InvitacionesTotal.BitAsociado = 0
        Me.InvitacionesTotal.BloquearEdicion = False
        Me.InvitacionesTotal.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "InvitacionesTotal", True))
        Me.InvitacionesTotal.Location = New System.Drawing.Point(3, 49)
        Me.InvitacionesTotal.Name = "InvitacionesTotal"
        Me.InvitacionesTotal.Size = New System.Drawing.Size(170, 17)
        Me.InvitacionesTotal.TabIndex = 465
        Me.InvitacionesTotal.Text = "Invitaciones Total"
        '
        'InvitacionesMesa
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.ForeColor = System.Drawing.Color.Black
        Me.InvitacionesMesa.Appearance = Appearance24
        Me.InvitacionesMesa.BackColor = System.Drawing.Color.Transparent
        Me.InvitacionesMesa.BitAsociado = 0
        Me.InvitacionesMesa.BloquearEdicion = False
        Me.InvitacionesMesa.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "InvitacionesMesa", True))
        Me.InvitacionesMesa.Location = New System.Drawing.Point(3, 26)
        Me.InvitacionesMesa.Name = "InvitacionesMesa"
        Me.InvitacionesMesa.Size = New System.Drawing.Size(170, 17)
        Me.InvitacionesMesa.TabIndex = 464
        Me.InvitacionesMesa.Text = "Invitaciones Mesa"
        '
        'InvitacionesBarra
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance25.ForeColor = System.Drawing.Color.Black
        Me.InvitacionesBarra.Appearance = Appearance25
        Me.InvitacionesBarra.BackColor = System.Drawing.Color.Transparent
        Me.InvitacionesBarra.BitAsociado = 0
        Me.InvitacionesBarra.BloquearEdicion = False
        Me.InvitacionesBarra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "InvitacionesBarra", True))
        Me.InvitacionesBarra.Location = New System.Drawing.Point(3, 3)
        Me.InvitacionesBarra.Name = "InvitacionesBarra"
        Me.InvitacionesBarra.Size = New System.Drawing.Size(170, 17)
        Me.InvitacionesBarra.TabIndex = 463
        Me.InvitacionesBarra.Text = "Invitaciones Barra"
        '
        'ResumenPorSalones
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.ResumenPorSalones.Appearance = Appearance26
        Me.ResumenPorSalones.BackColor = System.Drawing.Color.Transparent
        Me.ResumenPorSalones.BitAsociado = 0
        Me.ResumenPorSalones.BloquearEdicion = False
        Me.ResumenPorSalones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ResumenPorSalones", True))
        Me.ResumenPorSalones.Location = New System.Drawing.Point(3, 49)
        Me.ResumenPorSalones.Name = "ResumenPorSalones"
        Me.ResumenPorSalones.Size = New System.Drawing.Size(170, 17)
        Me.ResumenPorSalones.TabIndex = 459
        Me.ResumenPorSalones.Text = "Resumen Por Salones"
        '
        'VentasPorEmpleado
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance27.ForeColor = System.Drawing.Color.Black
        Me.VentasPorEmpleado.Appearance = Appearance27
        Me.VentasPorEmpleado.BackColor = System.Drawing.Color.Transparent
        Me.VentasPorEmpleado.BitAsociado = 0
        Me.VentasPorEmpleado.BloquearEdicion = False
        Me.VentasPorEmpleado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "VentasPorEmpleado", True))
        Me.VentasPorEmpleado.Location = New System.Drawing.Point(3, 26)
        Me.VentasPorEmpleado.Name = "VentasPorEmpleado"
        Me.VentasPorEmpleado.Size = New System.Drawing.Size(170, 17)
        Me.VentasPorEmpleado.TabIndex = 458
        Me.VentasPorEmpleado.Text = "Ventas Por Empleado"
        '
        'ProduccionTotal
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.ForeColor = System.Drawing.Color.Black
        Me.ProduccionTotal.Appearance = Appearance1
        Me.ProduccionTotal.BackColor = System.Drawing.Color.Transparent
        Me.ProduccionTotal.BitAsociado = 0
        Me.ProduccionTotal.BloquearEdicion = False
        Me.ProduccionTotal.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ProduccionTotal", True))
        Me.ProduccionTotal.Location = New System.Drawing.Point(3, 141)
        Me.ProduccionTotal.Name = "ProduccionTotal"
        Me.ProduccionTotal.Size = New System.Drawing.Size(170, 17)
        Me.ProduccionTotal.TabIndex = 457
        Me.ProduccionTotal.Text = "Producción Total"
        '
        'ProduccionAlbaranes
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ProduccionAlbaranes.Appearance = Appearance2
        Me.ProduccionAlbaranes.BackColor = System.Drawing.Color.Transparent
        Me.ProduccionAlbaranes.BitAsociado = 0
        Me.ProduccionAlbaranes.BloquearEdicion = False
        Me.ProduccionAlbaranes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ProduccionAlbaranes", True))
        Me.ProduccionAlbaranes.Location = New System.Drawing.Point(3, 118)
        Me.ProduccionAlbaranes.Name = "ProduccionAlbaranes"
        Me.ProduccionAlbaranes.Size = New System.Drawing.Size(170, 17)
        Me.ProduccionAlbaranes.TabIndex = 456
        Me.ProduccionAlbaranes.Text = "Producción Albaranes"
        '
        'ProduccionMesa
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.ProduccionMesa.Appearance = Appearance3
        Me.ProduccionMesa.BackColor = System.Drawing.Color.Transparent
        Me.ProduccionMesa.BitAsociado = 0
        Me.ProduccionMesa.BloquearEdicion = False
        Me.ProduccionMesa.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ProduccionMesa", True))
        Me.ProduccionMesa.Location = New System.Drawing.Point(3, 95)
        Me.ProduccionMesa.Name = "ProduccionMesa"
        Me.ProduccionMesa.Size = New System.Drawing.Size(170, 17)
        Me.ProduccionMesa.TabIndex = 455
        Me.ProduccionMesa.Text = "Producción Mesa"
        '
        'ProduccionBarra
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.ForeColor = System.Drawing.Color.Black
        Me.ProduccionBarra.Appearance = Appearance19
        Me.ProduccionBarra.BackColor = System.Drawing.Color.Transparent
        Me.ProduccionBarra.BitAsociado = 0
        Me.ProduccionBarra.BloquearEdicion = False
        Me.ProduccionBarra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ProduccionBarra", True))
        Me.ProduccionBarra.Location = New System.Drawing.Point(3, 72)
        Me.ProduccionBarra.Name = "ProduccionBarra"
        Me.ProduccionBarra.Size = New System.Drawing.Size(170, 17)
        Me.ProduccionBarra.TabIndex = 454
        Me.ProduccionBarra.Text = "Producción Barra"
        '
        'ImporteTotalCaja
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.ImporteTotalCaja.Appearance = Appearance4
        Me.ImporteTotalCaja.BackColor = System.Drawing.Color.Transparent
        Me.ImporteTotalCaja.BitAsociado = 0
        Me.ImporteTotalCaja.BloquearEdicion = False
        Me.ImporteTotalCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ImporteTotalCaja", True))
        Me.ImporteTotalCaja.Location = New System.Drawing.Point(3, 3)
        Me.ImporteTotalCaja.Name = "ImporteTotalCaja"
        Me.ImporteTotalCaja.Size = New System.Drawing.Size(170, 17)
        Me.ImporteTotalCaja.TabIndex = 453
        Me.ImporteTotalCaja.Text = "Importe Total Caja"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TerminalLinkedLabel)
        Me.Panel2.Controls.Add(Me.TerminalSearchButton)
        Me.Panel2.Controls.Add(Me.TerminalLabel)
        Me.Panel2.Controls.Add(Me.Terminal)
        Me.Panel2.Location = New System.Drawing.Point(9, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(705, 53)
        Me.Panel2.TabIndex = 88
        '
        'TerminalLinkedLabel
        '
        Me.TerminalLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLinkedLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLinkedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLinkedLabel.Location = New System.Drawing.Point(252, 16)
        Me.TerminalLinkedLabel.Name = "LAsociadoTerminal"
        Me.TerminalLinkedLabel.Size = New System.Drawing.Size(431, 20)
        Me.TerminalLinkedLabel.TabIndex = 90
        Me.TerminalLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLinkedLabel.UseMnemonic = False
        '
        'TerminalSearchButton
        '
        Me.TerminalSearchButton.CausesValidation = False
        Me.TerminalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TerminalSearchButton.Cfg02_TablaSQL = Nothing
        Me.TerminalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TerminalSearchButton.Cfg04_WhereSQL = ""
        Me.TerminalSearchButton.Cfg05_OrderBySQL = ""
        Me.TerminalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TerminalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButton.Location = New System.Drawing.Point(211, 16)
        Me.TerminalSearchButton.Name = "BuscarTerminal"
        Me.TerminalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.TerminalSearchButton.TabIndex = 89
        Me.TerminalSearchButton.TabStop = False
        Me.TerminalSearchButton.Text = "..."
        Me.TerminalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalSearchButton.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(19, 19)
        Me.TerminalLabel.Name = "LblTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(104, 15)
        Me.TerminalLabel.TabIndex = 87
        Me.TerminalLabel.Text = "Número Terminal"
        '
        'Terminal
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance5
        Me.Terminal.AutoSize = False
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(140, 16)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(65, 20)
        Me.Terminal.TabIndex = 88
        Me.Terminal.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LblEmailDestinatario)
        Me.Panel1.Controls.Add(Me.Email_Destinatario)
        Me.Panel1.Controls.Add(Me.OptionsFlowPanel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(9, 107)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(705, 296)
        Me.Panel1.TabIndex = 472
        '
        'LblEmailDestinatario
        '
        Me.LblEmailDestinatario.AutoSize = True
        Me.LblEmailDestinatario.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmailDestinatario.Location = New System.Drawing.Point(22, 19)
        Me.LblEmailDestinatario.Name = "LblEmailDestinatario"
        Me.LblEmailDestinatario.Size = New System.Drawing.Size(187, 15)
        Me.LblEmailDestinatario.TabIndex = 477
        Me.LblEmailDestinatario.Text = "Dirección Email del Destinatario"
        '
        'Email_Destinatario
        '
        Me.Email_Destinatario.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Email_Destinatario", True))
        Me.Email_Destinatario.Location = New System.Drawing.Point(23, 37)
        Me.Email_Destinatario.Name = "Email_Destinatario"
        Me.Email_Destinatario.Size = New System.Drawing.Size(661, 22)
        Me.Email_Destinatario.TabIndex = 476
        '
        'OptionsFlowPanel
        '
        Me.OptionsFlowPanel.Controls.Add(Me.RevenueProductionPanel)
        Me.OptionsFlowPanel.Controls.Add(Me.FlowLayoutPanelInvitacionesAnulaciones)
        Me.OptionsFlowPanel.Location = New System.Drawing.Point(65, 65)
        Me.OptionsFlowPanel.Name = "FlowLayoutPanel1"
        Me.OptionsFlowPanel.Size = New System.Drawing.Size(556, 207)
        Me.OptionsFlowPanel.TabIndex = 475
        '
        'RevenueProductionPanel
        '
        Me.RevenueProductionPanel.Controls.Add(Me.ImporteTotalCaja)
        Me.RevenueProductionPanel.Controls.Add(Me.VentasPorEmpleado)
        Me.RevenueProductionPanel.Controls.Add(Me.ResumenPorSalones)
        Me.RevenueProductionPanel.Controls.Add(Me.ProduccionBarra)
        Me.RevenueProductionPanel.Controls.Add(Me.ProduccionMesa)
        Me.RevenueProductionPanel.Controls.Add(Me.ProduccionAlbaranes)
        Me.RevenueProductionPanel.Controls.Add(Me.ProduccionTotal)
        Me.RevenueProductionPanel.Controls.Add(Me.ResumenTotalCierresCentralizados)
        Me.RevenueProductionPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.RevenueProductionPanel.Location = New System.Drawing.Point(3, 3)
        Me.RevenueProductionPanel.Name = "FlowLayoutPanelRecaudacionProduccion"
        Me.RevenueProductionPanel.Size = New System.Drawing.Size(343, 193)
        Me.RevenueProductionPanel.TabIndex = 472
        '
        'FlowLayoutPanelInvitacionesAnulaciones
        '
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.InvitacionesBarra)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.InvitacionesMesa)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.InvitacionesTotal)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.AnulacionesBarra)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.AnulacionesMesa)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.AnulacionesTotal)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Controls.Add(Me.EfectivoCajonAutomatico)
        Me.FlowLayoutPanelInvitacionesAnulaciones.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanelInvitacionesAnulaciones.Location = New System.Drawing.Point(352, 3)
        Me.FlowLayoutPanelInvitacionesAnulaciones.Name = "FlowLayoutPanelInvitacionesAnulaciones"
        Me.FlowLayoutPanelInvitacionesAnulaciones.Size = New System.Drawing.Size(199, 193)
        Me.FlowLayoutPanelInvitacionesAnulaciones.TabIndex = 473
        '
        'EfectivoCajonAutomatico
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.EfectivoCajonAutomatico.Appearance = Appearance6
        Me.EfectivoCajonAutomatico.BackColor = System.Drawing.Color.Transparent
        Me.EfectivoCajonAutomatico.BitAsociado = 0
        Me.EfectivoCajonAutomatico.BloquearEdicion = False
        Me.EfectivoCajonAutomatico.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "EfectivoCajonAutomatico", True))
        Me.EfectivoCajonAutomatico.Location = New System.Drawing.Point(3, 141)
        Me.EfectivoCajonAutomatico.Name = "EfectivoCajonAutomatico"
        Me.EfectivoCajonAutomatico.Size = New System.Drawing.Size(183, 17)
        Me.EfectivoCajonAutomatico.TabIndex = 472
        Me.EfectivoCajonAutomatico.Text = "Efectivo Cajón Automático"
        '
        'ResumenTotalCierresCentralizados
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance28.ForeColor = System.Drawing.Color.Black
        Me.ResumenTotalCierresCentralizados.Appearance = Appearance28
        Me.ResumenTotalCierresCentralizados.BackColor = System.Drawing.Color.Transparent
        Me.ResumenTotalCierresCentralizados.BitAsociado = 0
        Me.ResumenTotalCierresCentralizados.BloquearEdicion = False
        Me.ResumenTotalCierresCentralizados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ResumenTotalCierresCentralizados", True))
        Me.ResumenTotalCierresCentralizados.Location = New System.Drawing.Point(3, 164)
        Me.ResumenTotalCierresCentralizados.Name = "ResumenTotalCierresCentralizados"
        Me.ResumenTotalCierresCentralizados.Size = New System.Drawing.Size(337, 17)
        Me.ResumenTotalCierresCentralizados.TabIndex = 473
        Me.ResumenTotalCierresCentralizados.Text = "Resumen Global de Importes (Cierres Centralizados)"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_InformeEmailPersonalizadoCierre"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfig_InformeEmailPersonalizadoCierre"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClosingEmailReportForm
        '
        Me.ClientSize = New System.Drawing.Size(722, 415)
        Me.Name = "FormConfig_InformeEmailPersonalizadoCierre"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Email_Destinatario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsFlowPanel.ResumeLayout(False)
        Me.RevenueProductionPanel.ResumeLayout(False)
        Me.FlowLayoutPanelInvitacionesAnulaciones.ResumeLayout(False)
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfig_InformeEmailPersonalizadoCierre
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TerminalLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ImporteTotalCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProduccionBarra As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AnulacionesMesa As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AnulacionesBarra As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AnulacionesTotal As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InvitacionesTotal As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InvitacionesMesa As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InvitacionesBarra As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ResumenPorSalones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VentasPorEmpleado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProduccionTotal As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProduccionAlbaranes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProduccionMesa As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanelInvitacionesAnulaciones As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents RevenueProductionPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OptionsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LblEmailDestinatario As System.Windows.Forms.Label
    Friend WithEvents Email_Destinatario As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EfectivoCajonAutomatico As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ResumenTotalCierresCentralizados As CapaUtil.TellaNoEditorCheck

End Class
