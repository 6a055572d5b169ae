<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardReloadForm
	Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PanelActions = New System.Windows.Forms.Panel
        Me.BtnDuplicateCard = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnUpdateExpiry = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnRefundBalance = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnBlockToggle = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnCancelCard = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnMovements = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnLoadBalance = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnExit = New CapaUtil.TellaNoBotonSinFoco
        Me.OptCardType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.BtnSearchCustomer = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnNextAnonymous = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnLastAnonymous = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelCardData = New System.Windows.Forms.Panel
        Me.BtnMassAnonymous = New CapaUtil.TellaNoBotonSinFoco
        Me.LblBlockedWarning = New CapaUtil.TellaNoLabelParpadeo
        Me.LblHolderName = New System.Windows.Forms.Label
        Me.LblCardNumber = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LblBalance = New CapaUtil.TellaNoLabelFormat
        Me.LabelCardNumber = New System.Windows.Forms.Label
        Me.BtnCardNumber = New CapaUtil.TellaNoBotonClick
        Me.CalculatorPad = New CapaUtil.zCalculadora
        Me.Label3 = New System.Windows.Forms.Label
        Me.LblPay = New CapaUtil.TellaNoLabelFormat
        Me.BtnPay = New CapaUtil.TellaNoBotonClick
        Me.BtnIncrement = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.LblIncrement = New CapaUtil.TellaNoLabelFormat
        Me.LblPaymentDesc = New System.Windows.Forms.Label
        Me.LblPaymentMethod = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.BtnPaymentMethod = New CapaUtil.TellaNoBotonClick
        Me.PanelDate = New System.Windows.Forms.Panel
        Me.BtnDate = New CapaUtil.TellaNoBotonClick
        Me.LblDate = New CapaUtil.TellaNoLabelFormat
        Me.LabelDateTitle = New System.Windows.Forms.Label
        Me.PanelPayment = New System.Windows.Forms.Panel
        Me.LblExpiredWarning = New CapaUtil.TellaNoLabelParpadeo
        Me.BtnClearExpiry = New CapaUtil.TellaNoBotonClick
        Me.LblExpiry = New CapaUtil.TellaNoLabelFormat
        Me.LabelExpiry = New System.Windows.Forms.Label
        Me.BtnSearchExpiry = New CapaUtil.TellaNoBotonClick
        Me.PanelCardOps = New System.Windows.Forms.Panel
        Me.BtnResetRecorder = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnInitializeCard = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnRewriteCard = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelExit = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.PanelActions.SuspendLayout()
        CType(Me.OptCardType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCardData.SuspendLayout()
        Me.PanelDate.SuspendLayout()
        Me.PanelPayment.SuspendLayout()
        Me.PanelCardOps.SuspendLayout()
        Me.PanelExit.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelExit)
        Me.PanelPpal.Controls.Add(Me.PanelCardOps)
        Me.PanelPpal.Controls.Add(Me.CalculatorPad)
        Me.PanelPpal.Controls.Add(Me.PanelPayment)
        Me.PanelPpal.Controls.Add(Me.PanelDate)
        Me.PanelPpal.Controls.Add(Me.PanelCardData)
        Me.PanelPpal.Controls.Add(Me.PanelActions)
        Me.PanelPpal.Size = New System.Drawing.Size(908, 503)
        '
        'PanelActions
        '
        Me.PanelActions.BackColor = System.Drawing.Color.White
        Me.PanelActions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelActions.Controls.Add(Me.BtnDuplicateCard)
        Me.PanelActions.Controls.Add(Me.BtnUpdateExpiry)
        Me.PanelActions.Controls.Add(Me.BtnRefundBalance)
        Me.PanelActions.Controls.Add(Me.BtnBlockToggle)
        Me.PanelActions.Controls.Add(Me.BtnCancelCard)
        Me.PanelActions.Controls.Add(Me.BtnMovements)
        Me.PanelActions.Controls.Add(Me.BtnLoadBalance)
        Me.PanelActions.Location = New System.Drawing.Point(7, 367)
        Me.PanelActions.Name = "Panel2"
        Me.PanelActions.Size = New System.Drawing.Size(632, 125)
        Me.PanelActions.TabIndex = 63
        '
        'BtnDuplicateCard
        '
        Me.BtnDuplicateCard.Appearance = Appearance11
        Me.BtnDuplicateCard.BackColor = System.Drawing.Color.Transparent
        Me.BtnDuplicateCard.ConHover = True
        Me.BtnDuplicateCard.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDuplicateCard.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnDuplicateCard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDuplicateCard.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnDuplicateCard.Image = Nothing
        Me.BtnDuplicateCard.Location = New System.Drawing.Point(15, 70)
        Me.BtnDuplicateCard.Name = "DuplicarTarjeta"
        Me.BtnDuplicateCard.PressedAppearance = Appearance11
        Me.BtnDuplicateCard.Size = New System.Drawing.Size(140, 42)
        Me.BtnDuplicateCard.TabIndex = 63
        Me.BtnDuplicateCard.Text = "Duplicar Tarjeta"
        Me.BtnDuplicateCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDuplicateCard.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnUpdateExpiry
        '
        Me.BtnUpdateExpiry.Appearance = Appearance12
        Me.BtnUpdateExpiry.BackColor = System.Drawing.Color.Transparent
        Me.BtnUpdateExpiry.ConHover = True
        Me.BtnUpdateExpiry.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnUpdateExpiry.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnUpdateExpiry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdateExpiry.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnUpdateExpiry.Image = Nothing
        Me.BtnUpdateExpiry.Location = New System.Drawing.Point(168, 70)
        Me.BtnUpdateExpiry.Name = "BtnActualizarFecha"
        Me.BtnUpdateExpiry.PressedAppearance = Appearance12
        Me.BtnUpdateExpiry.Size = New System.Drawing.Size(139, 42)
        Me.BtnUpdateExpiry.TabIndex = 62
        Me.BtnUpdateExpiry.Text = "Act. Fecha Caducidad"
        Me.BtnUpdateExpiry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnUpdateExpiry.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnRefundBalance
        '
        Me.BtnRefundBalance.Appearance = Appearance14
        Me.BtnRefundBalance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRefundBalance.ConHover = True
        Me.BtnRefundBalance.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnRefundBalance.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnRefundBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefundBalance.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnRefundBalance.Image = Nothing
        Me.BtnRefundBalance.Location = New System.Drawing.Point(323, 70)
        Me.BtnRefundBalance.Name = "BtnDevolucion"
        Me.BtnRefundBalance.PressedAppearance = Appearance14
        Me.BtnRefundBalance.Size = New System.Drawing.Size(138, 42)
        Me.BtnRefundBalance.TabIndex = 61
        Me.BtnRefundBalance.Text = "Devolución" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saldo"
        Me.BtnRefundBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnRefundBalance.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnBlockToggle
        '
        Me.BtnBlockToggle.Appearance = Appearance48
        Me.BtnBlockToggle.BackColor = System.Drawing.Color.Transparent
        Me.BtnBlockToggle.ConHover = True
        Me.BtnBlockToggle.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnBlockToggle.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnBlockToggle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBlockToggle.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnBlockToggle.Image = Nothing
        Me.BtnBlockToggle.Location = New System.Drawing.Point(322, 16)
        Me.BtnBlockToggle.Name = "BtnBloqueoDesbloqueo"
        Me.BtnBlockToggle.PressedAppearance = Appearance48
        Me.BtnBlockToggle.Size = New System.Drawing.Size(139, 42)
        Me.BtnBlockToggle.TabIndex = 59
        Me.BtnBlockToggle.Text = "Bloquear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tarjeta"
        Me.BtnBlockToggle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnBlockToggle.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnCancelCard
        '
        Me.BtnCancelCard.Appearance = Appearance18
        Me.BtnCancelCard.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelCard.ConHover = True
        Me.BtnCancelCard.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCancelCard.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnCancelCard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelCard.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnCancelCard.Image = Nothing
        Me.BtnCancelCard.Location = New System.Drawing.Point(476, 16)
        Me.BtnCancelCard.Name = "BtnAnular"
        Me.BtnCancelCard.PressedAppearance = Appearance18
        Me.BtnCancelCard.Size = New System.Drawing.Size(139, 42)
        Me.BtnCancelCard.TabIndex = 58
        Me.BtnCancelCard.Text = "Anular" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tarjeta"
        Me.BtnCancelCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnCancelCard.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnMovements
        '
        Me.BtnMovements.Appearance = Appearance8
        Me.BtnMovements.BackColor = System.Drawing.Color.Transparent
        Me.BtnMovements.ConHover = True
        Me.BtnMovements.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnMovements.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnMovements.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMovements.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnMovements.Image = Nothing
        Me.BtnMovements.Location = New System.Drawing.Point(168, 16)
        Me.BtnMovements.Name = "BtnMovimientos"
        Me.BtnMovements.PressedAppearance = Appearance8
        Me.BtnMovements.Size = New System.Drawing.Size(139, 42)
        Me.BtnMovements.TabIndex = 57
        Me.BtnMovements.Text = "Consultar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movimientos"
        Me.BtnMovements.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnMovements.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnLoadBalance
        '
        Me.BtnLoadBalance.Appearance = Appearance45
        Me.BtnLoadBalance.BackColor = System.Drawing.Color.Transparent
        Me.BtnLoadBalance.ConHover = True
        Me.BtnLoadBalance.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnLoadBalance.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnLoadBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadBalance.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnLoadBalance.Image = Nothing
        Me.BtnLoadBalance.Location = New System.Drawing.Point(15, 16)
        Me.BtnLoadBalance.Name = "BtnCargar"
        Me.BtnLoadBalance.PressedAppearance = Appearance45
        Me.BtnLoadBalance.Size = New System.Drawing.Size(138, 42)
        Me.BtnLoadBalance.TabIndex = 56
        Me.BtnLoadBalance.Text = "Recargar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saldo"
        Me.BtnLoadBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnLoadBalance.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnExit
        '
        Me.BtnExit.Appearance = Appearance105
        Me.BtnExit.BackColor = System.Drawing.Color.Transparent
        Me.BtnExit.ConHover = True
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnExit.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnExit.Image = Nothing
        Me.BtnExit.Location = New System.Drawing.Point(62, 11)
        Me.BtnExit.Name = "BtnSalir"
        Me.BtnExit.PressedAppearance = Appearance105
        Me.BtnExit.Size = New System.Drawing.Size(131, 35)
        Me.BtnExit.TabIndex = 55
        Me.BtnExit.Text = "Salir"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OptCardType
        '
        Appearance130.BackColor = System.Drawing.Color.White
        Appearance130.FontData.BoldAsString = "True"
        Appearance130.FontData.Name = "Arial"
        Appearance130.FontData.SizeInPoints = 9.0!
        Me.OptCardType.Appearance = Appearance130
        Me.OptCardType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptCardType.ItemAppearance = Appearance131
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Tarjeta Cliente"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Tarjeta Anónima"
        Me.OptCardType.Items.Add(ValueListItem1)
        Me.OptCardType.Items.Add(ValueListItem2)
        Me.OptCardType.ItemSpacingHorizontal = 150
        Me.OptCardType.Location = New System.Drawing.Point(20, 13)
        Me.OptCardType.Name = "OptTipoTarjeta"
        Me.OptCardType.Size = New System.Drawing.Size(487, 18)
        Me.OptCardType.TabIndex = 4
        '
        'BtnSearchCustomer
        '
        Me.BtnSearchCustomer.Appearance = Appearance2
        Me.BtnSearchCustomer.BackColor = System.Drawing.Color.Transparent
        Me.BtnSearchCustomer.ConHover = True
        Me.BtnSearchCustomer.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnSearchCustomer.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnSearchCustomer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearchCustomer.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnSearchCustomer.Image = Nothing
        Me.BtnSearchCustomer.Location = New System.Drawing.Point(20, 37)
        Me.BtnSearchCustomer.Name = "BtnClientes"
        Me.BtnSearchCustomer.PressedAppearance = Appearance2
        Me.BtnSearchCustomer.Size = New System.Drawing.Size(109, 49)
        Me.BtnSearchCustomer.TabIndex = 57
        Me.BtnSearchCustomer.Text = "Buscar Cliente"
        Me.BtnSearchCustomer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnSearchCustomer.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnNextAnonymous
        '
        Me.BtnNextAnonymous.Appearance = Appearance30
        Me.BtnNextAnonymous.BackColor = System.Drawing.Color.Transparent
        Me.BtnNextAnonymous.ConHover = True
        Me.BtnNextAnonymous.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnNextAnonymous.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnNextAnonymous.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNextAnonymous.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnNextAnonymous.Image = Nothing
        Me.BtnNextAnonymous.Location = New System.Drawing.Point(251, 37)
        Me.BtnNextAnonymous.Name = "BtnAnonimaSig"
        Me.BtnNextAnonymous.PressedAppearance = Appearance30
        Me.BtnNextAnonymous.Size = New System.Drawing.Size(109, 49)
        Me.BtnNextAnonymous.TabIndex = 58
        Me.BtnNextAnonymous.Text = "Siguiente Tarjeta Anónima"
        Me.BtnNextAnonymous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnNextAnonymous.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnLastAnonymous
        '
        Me.BtnLastAnonymous.Appearance = Appearance32
        Me.BtnLastAnonymous.BackColor = System.Drawing.Color.Transparent
        Me.BtnLastAnonymous.ConHover = True
        Me.BtnLastAnonymous.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnLastAnonymous.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnLastAnonymous.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLastAnonymous.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnLastAnonymous.Image = Nothing
        Me.BtnLastAnonymous.Location = New System.Drawing.Point(375, 37)
        Me.BtnLastAnonymous.Name = "BtnAnonimaUlt"
        Me.BtnLastAnonymous.PressedAppearance = Appearance32
        Me.BtnLastAnonymous.Size = New System.Drawing.Size(109, 49)
        Me.BtnLastAnonymous.TabIndex = 59
        Me.BtnLastAnonymous.Text = "Última Tarjeta Anónima"
        Me.BtnLastAnonymous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnLastAnonymous.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelCardData
        '
        Me.PanelCardData.BackColor = System.Drawing.Color.White
        Me.PanelCardData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCardData.Controls.Add(Me.BtnMassAnonymous)
        Me.PanelCardData.Controls.Add(Me.LblBlockedWarning)
        Me.PanelCardData.Controls.Add(Me.LblHolderName)
        Me.PanelCardData.Controls.Add(Me.BtnLastAnonymous)
        Me.PanelCardData.Controls.Add(Me.LblCardNumber)
        Me.PanelCardData.Controls.Add(Me.Label2)
        Me.PanelCardData.Controls.Add(Me.BtnSearchCustomer)
        Me.PanelCardData.Controls.Add(Me.LblBalance)
        Me.PanelCardData.Controls.Add(Me.BtnNextAnonymous)
        Me.PanelCardData.Controls.Add(Me.LabelCardNumber)
        Me.PanelCardData.Controls.Add(Me.OptCardType)
        Me.PanelCardData.Controls.Add(Me.BtnCardNumber)
        Me.PanelCardData.Location = New System.Drawing.Point(7, 12)
        Me.PanelCardData.Name = "Panel3"
        Me.PanelCardData.Size = New System.Drawing.Size(632, 191)
        Me.PanelCardData.TabIndex = 65
        '
        'BtnMassAnonymous
        '
        Me.BtnMassAnonymous.Appearance = Appearance134
        Me.BtnMassAnonymous.BackColor = System.Drawing.Color.Transparent
        Me.BtnMassAnonymous.ConHover = True
        Me.BtnMassAnonymous.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnMassAnonymous.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnMassAnonymous.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMassAnonymous.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnMassAnonymous.Image = Nothing
        Me.BtnMassAnonymous.Location = New System.Drawing.Point(495, 37)
        Me.BtnMassAnonymous.Name = "BtnAnonimaMasiva"
        Me.BtnMassAnonymous.PressedAppearance = Appearance134
        Me.BtnMassAnonymous.Size = New System.Drawing.Size(118, 49)
        Me.BtnMassAnonymous.TabIndex = 134
        Me.BtnMassAnonymous.Text = "Tarjetas Anónimas Masivas"
        Me.BtnMassAnonymous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnMassAnonymous.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LblBlockedWarning
        '
        Me.LblBlockedWarning.Activo = False
        Me.LblBlockedWarning.BackColor = System.Drawing.Color.Red
        Me.LblBlockedWarning.BackColor1 = System.Drawing.Color.Red
        Me.LblBlockedWarning.BackColor2 = System.Drawing.Color.Red
        Me.LblBlockedWarning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblBlockedWarning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBlockedWarning.ForeColor = System.Drawing.Color.White
        Me.LblBlockedWarning.ForeColor1 = System.Drawing.Color.White
        Me.LblBlockedWarning.ForeColor2 = System.Drawing.Color.Red
        Me.LblBlockedWarning.Intervalo = 500.0R
        Me.LblBlockedWarning.Location = New System.Drawing.Point(323, 148)
        Me.LblBlockedWarning.Name = "LblEstado"
        Me.LblBlockedWarning.Size = New System.Drawing.Size(243, 23)
        Me.LblBlockedWarning.TabIndex = 133
        Me.LblBlockedWarning.Text = "TARJETA BLOQUEADA"
        Me.LblBlockedWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblBlockedWarning.Visible = False
        '
        'LblHolderName
        '
        Me.LblHolderName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblHolderName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblHolderName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHolderName.Location = New System.Drawing.Point(323, 108)
        Me.LblHolderName.Name = "LblNombre"
        Me.LblHolderName.Size = New System.Drawing.Size(243, 23)
        Me.LblHolderName.TabIndex = 132
        Me.LblHolderName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCardNumber
        '
        Me.LblCardNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblCardNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCardNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCardNumber.Location = New System.Drawing.Point(187, 108)
        Me.LblCardNumber.Name = "LblNumeroTarjeta"
        Me.LblCardNumber.Size = New System.Drawing.Size(79, 23)
        Me.LblCardNumber.TabIndex = 128
        Me.LblCardNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 23)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "Saldo Actual"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBalance
        '
        Me.LblBalance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBalance.Location = New System.Drawing.Point(187, 147)
        Me.LblBalance.Name = "LblSaldo"
        Me.LblBalance.Size = New System.Drawing.Size(79, 23)
        Me.LblBalance.TabIndex = 119
        Me.LblBalance.Text = "88825,12 €"
        Me.LblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblBalance.Value = New Decimal(New Integer() {8882512, 0, 0, 131072})
        Me.LblBalance.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LblBalance.VerFechaLimite = New Date(CType(0, Long))
        Me.LblBalance.VerMoneda = True
        '
        'LabelCardNumber
        '
        Me.LabelCardNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCardNumber.Location = New System.Drawing.Point(17, 108)
        Me.LabelCardNumber.Name = "LabelNumTarj"
        Me.LabelCardNumber.Size = New System.Drawing.Size(164, 23)
        Me.LabelCardNumber.TabIndex = 118
        Me.LabelCardNumber.Text = "Número de Tarjeta"
        Me.LabelCardNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCardNumber
        '
        Me.BtnCardNumber.BackColor = System.Drawing.Color.Transparent
        Me.BtnCardNumber.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCardNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCardNumber.Image = Nothing
        Me.BtnCardNumber.Location = New System.Drawing.Point(272, 108)
        Me.BtnCardNumber.Name = "BtnNumeroTarjeta"
        Me.BtnCardNumber.Size = New System.Drawing.Size(45, 23)
        Me.BtnCardNumber.TabIndex = 116
        Me.BtnCardNumber.Text = ". . ."
        Me.BtnCardNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalculatorPad
        '
        Me.CalculatorPad.AnguloGradienteTeclas = 40.0!
        Me.CalculatorPad.BackColor = System.Drawing.Color.Black
        Me.CalculatorPad.BackColorInterior = System.Drawing.Color.White
        Me.CalculatorPad.BackColorPantalla = System.Drawing.Color.Black
        Me.CalculatorPad.BordeExternoTeclas = 3
        Me.CalculatorPad.BordeInternoTeclas = 2
        Me.CalculatorPad.BorderColor = System.Drawing.Color.Black
        Me.CalculatorPad.BorderRadius = 0
        Me.CalculatorPad.BorderSize = 1
        Me.CalculatorPad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPad.CerosALaIzquierda = False
        Me.CalculatorPad.EnabledTeclas = True
        Me.CalculatorPad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CalculatorPad.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.CalculatorPad.ForeColorPantalla = System.Drawing.Color.White
        Me.CalculatorPad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.CalculatorPad.LabCal = ""
        Me.CalculatorPad.Location = New System.Drawing.Point(645, 109)
        Me.CalculatorPad.MargenDer = 5
        Me.CalculatorPad.MargenInf = 5
        Me.CalculatorPad.MargenIzq = 5
        Me.CalculatorPad.MargenSup = 5
        Me.CalculatorPad.Name = "Calculadora"
        Me.CalculatorPad.PantallaHeight = 25
        Me.CalculatorPad.PantallaVisible = True
        Me.CalculatorPad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CalculatorPad.RadioTeclas = 4
        Me.CalculatorPad.SeparacionVerBtn = 0
        Me.CalculatorPad.SeparacionVerPant = 3
        Me.CalculatorPad.SeperacionHorBtn = 0
        Me.CalculatorPad.Size = New System.Drawing.Size(257, 249)
        Me.CalculatorPad.TabIndex = 0
        Me.CalculatorPad.TabStop = False
        Me.CalculatorPad.TamanyoSombraTeclas = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 23)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Cantidad a Pagar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPay
        '
        Me.LblPay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPay.Location = New System.Drawing.Point(187, 20)
        Me.LblPay.Name = "LblPagar"
        Me.LblPay.Size = New System.Drawing.Size(79, 23)
        Me.LblPay.TabIndex = 121
        Me.LblPay.Text = "25,12 €"
        Me.LblPay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblPay.Value = New Decimal(New Integer() {251230, 0, 0, 262144})
        Me.LblPay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LblPay.VerFechaLimite = New Date(CType(0, Long))
        Me.LblPay.VerMoneda = True
        '
        'BtnPay
        '
        Me.BtnPay.BackColor = System.Drawing.Color.Transparent
        Me.BtnPay.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnPay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPay.Image = Nothing
        Me.BtnPay.Location = New System.Drawing.Point(272, 20)
        Me.BtnPay.Name = "BtnPagar"
        Me.BtnPay.Size = New System.Drawing.Size(45, 23)
        Me.BtnPay.TabIndex = 123
        Me.BtnPay.Text = ". . ."
        Me.BtnPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnIncrement
        '
        Me.BtnIncrement.BackColor = System.Drawing.Color.Transparent
        Me.BtnIncrement.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnIncrement.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIncrement.Image = Nothing
        Me.BtnIncrement.Location = New System.Drawing.Point(272, 59)
        Me.BtnIncrement.Name = "BtnIncrementar"
        Me.BtnIncrement.Size = New System.Drawing.Size(45, 23)
        Me.BtnIncrement.TabIndex = 126
        Me.BtnIncrement.Text = ". . ."
        Me.BtnIncrement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 23)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "Cantidad a Incrementar"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblIncrement
        '
        Me.LblIncrement.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblIncrement.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblIncrement.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIncrement.Location = New System.Drawing.Point(187, 59)
        Me.LblIncrement.Name = "LblIncrementar"
        Me.LblIncrement.Size = New System.Drawing.Size(79, 23)
        Me.LblIncrement.TabIndex = 124
        Me.LblIncrement.Text = "25,12 €"
        Me.LblIncrement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblIncrement.Value = New Decimal(New Integer() {251230, 0, 0, 262144})
        Me.LblIncrement.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LblIncrement.VerFechaLimite = New Date(CType(0, Long))
        Me.LblIncrement.VerMoneda = True
        '
        'LblPaymentDesc
        '
        Me.LblPaymentDesc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPaymentDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPaymentDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPaymentDesc.Location = New System.Drawing.Point(323, 98)
        Me.LblPaymentDesc.Name = "LblDescFP"
        Me.LblPaymentDesc.Size = New System.Drawing.Size(243, 23)
        Me.LblPaymentDesc.TabIndex = 127
        Me.LblPaymentDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPaymentMethod
        '
        Me.LblPaymentMethod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPaymentMethod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPaymentMethod.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPaymentMethod.Location = New System.Drawing.Point(187, 98)
        Me.LblPaymentMethod.Name = "LblFP"
        Me.LblPaymentMethod.Size = New System.Drawing.Size(79, 23)
        Me.LblPaymentMethod.TabIndex = 131
        Me.LblPaymentMethod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(17, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 23)
        Me.Label6.TabIndex = 130
        Me.Label6.Text = "Forma de Pago"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnPaymentMethod
        '
        Me.BtnPaymentMethod.BackColor = System.Drawing.Color.Transparent
        Me.BtnPaymentMethod.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnPaymentMethod.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPaymentMethod.Image = Nothing
        Me.BtnPaymentMethod.Location = New System.Drawing.Point(272, 98)
        Me.BtnPaymentMethod.Name = "BtnFP"
        Me.BtnPaymentMethod.Size = New System.Drawing.Size(45, 23)
        Me.BtnPaymentMethod.TabIndex = 129
        Me.BtnPaymentMethod.Text = ". . ."
        Me.BtnPaymentMethod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelDate
        '
        Me.PanelDate.BackColor = System.Drawing.Color.White
        Me.PanelDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDate.Controls.Add(Me.BtnDate)
        Me.PanelDate.Controls.Add(Me.LblDate)
        Me.PanelDate.Controls.Add(Me.LabelDateTitle)
        Me.PanelDate.Location = New System.Drawing.Point(645, 12)
        Me.PanelDate.Name = "Panel4"
        Me.PanelDate.Size = New System.Drawing.Size(257, 87)
        Me.PanelDate.TabIndex = 66
        '
        'BtnDate
        '
        Me.BtnDate.BackColor = System.Drawing.Color.Transparent
        Me.BtnDate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDate.Image = Nothing
        Me.BtnDate.Location = New System.Drawing.Point(144, 39)
        Me.BtnDate.Name = "BtnFecha"
        Me.BtnDate.Size = New System.Drawing.Size(45, 23)
        Me.BtnDate.TabIndex = 125
        Me.BtnDate.Text = ". . ."
        Me.BtnDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDate
        '
        Me.LblDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDate.Location = New System.Drawing.Point(33, 39)
        Me.LblDate.Name = "LblFecha"
        Me.LblDate.Size = New System.Drawing.Size(94, 23)
        Me.LblDate.TabIndex = 124
        Me.LblDate.Text = "31/10/2008"
        Me.LblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblDate.Value = New Date(2008, 10, 31, 0, 0, 0, 0)
        Me.LblDate.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.LblDate.VerFechaLimite = New Date(CType(0, Long))
        '
        'LabelDateTitle
        '
        Me.LabelDateTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTitle.Location = New System.Drawing.Point(31, 12)
        Me.LabelDateTitle.Name = "Label7"
        Me.LabelDateTitle.Size = New System.Drawing.Size(108, 18)
        Me.LabelDateTitle.TabIndex = 126
        Me.LabelDateTitle.Text = "Fecha"
        Me.LabelDateTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPayment
        '
        Me.PanelPayment.BackColor = System.Drawing.Color.White
        Me.PanelPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelPayment.Controls.Add(Me.LblExpiredWarning)
        Me.PanelPayment.Controls.Add(Me.BtnClearExpiry)
        Me.PanelPayment.Controls.Add(Me.LblExpiry)
        Me.PanelPayment.Controls.Add(Me.LabelExpiry)
        Me.PanelPayment.Controls.Add(Me.BtnSearchExpiry)
        Me.PanelPayment.Controls.Add(Me.LblPay)
        Me.PanelPayment.Controls.Add(Me.LblPaymentMethod)
        Me.PanelPayment.Controls.Add(Me.Label3)
        Me.PanelPayment.Controls.Add(Me.Label6)
        Me.PanelPayment.Controls.Add(Me.BtnPay)
        Me.PanelPayment.Controls.Add(Me.BtnPaymentMethod)
        Me.PanelPayment.Controls.Add(Me.LblIncrement)
        Me.PanelPayment.Controls.Add(Me.Label4)
        Me.PanelPayment.Controls.Add(Me.LblPaymentDesc)
        Me.PanelPayment.Controls.Add(Me.BtnIncrement)
        Me.PanelPayment.Location = New System.Drawing.Point(7, 214)
        Me.PanelPayment.Name = "Panel5"
        Me.PanelPayment.Size = New System.Drawing.Size(632, 144)
        Me.PanelPayment.TabIndex = 67
        '
        'LblExpiredWarning
        '
        Me.LblExpiredWarning.Activo = False
        Me.LblExpiredWarning.BackColor = System.Drawing.Color.Red
        Me.LblExpiredWarning.BackColor1 = System.Drawing.Color.Red
        Me.LblExpiredWarning.BackColor2 = System.Drawing.Color.Red
        Me.LblExpiredWarning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblExpiredWarning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExpiredWarning.ForeColor = System.Drawing.Color.White
        Me.LblExpiredWarning.ForeColor1 = System.Drawing.Color.White
        Me.LblExpiredWarning.ForeColor2 = System.Drawing.Color.Red
        Me.LblExpiredWarning.Intervalo = 500.0R
        Me.LblExpiredWarning.Location = New System.Drawing.Point(323, 10)
        Me.LblExpiredWarning.Name = "LblAvisoCaducada"
        Me.LblExpiredWarning.Size = New System.Drawing.Size(243, 23)
        Me.LblExpiredWarning.TabIndex = 136
        Me.LblExpiredWarning.Text = "TARJETA CADUCADA"
        Me.LblExpiredWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblExpiredWarning.Visible = False
        '
        'BtnClearExpiry
        '
        Me.BtnClearExpiry.BackColor = System.Drawing.Color.Transparent
        Me.BtnClearExpiry.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnClearExpiry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearExpiry.Image = Nothing
        Me.BtnClearExpiry.Location = New System.Drawing.Point(519, 59)
        Me.BtnClearExpiry.Name = "BorrarFecha"
        Me.BtnClearExpiry.Size = New System.Drawing.Size(46, 23)
        Me.BtnClearExpiry.TabIndex = 135
        Me.BtnClearExpiry.Tag = "1"
        Me.BtnClearExpiry.Text = "x"
        Me.BtnClearExpiry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblExpiry
        '
        Me.LblExpiry.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblExpiry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblExpiry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExpiry.Location = New System.Drawing.Point(377, 59)
        Me.LblExpiry.Name = "FechaCaducidad"
        Me.LblExpiry.Size = New System.Drawing.Size(84, 23)
        Me.LblExpiry.TabIndex = 133
        Me.LblExpiry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblExpiry.Value = Nothing
        Me.LblExpiry.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'LabelExpiry
        '
        Me.LabelExpiry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelExpiry.Location = New System.Drawing.Point(374, 33)
        Me.LabelExpiry.Name = "LabelFecha"
        Me.LabelExpiry.Size = New System.Drawing.Size(110, 23)
        Me.LabelExpiry.TabIndex = 132
        Me.LabelExpiry.Text = "Fecha Caducidad"
        Me.LabelExpiry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSearchExpiry
        '
        Me.BtnSearchExpiry.BackColor = System.Drawing.Color.Transparent
        Me.BtnSearchExpiry.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnSearchExpiry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearchExpiry.Image = Nothing
        Me.BtnSearchExpiry.Location = New System.Drawing.Point(467, 59)
        Me.BtnSearchExpiry.Name = "BuscarFecha"
        Me.BtnSearchExpiry.Size = New System.Drawing.Size(46, 23)
        Me.BtnSearchExpiry.TabIndex = 134
        Me.BtnSearchExpiry.Tag = "1"
        Me.BtnSearchExpiry.Text = ". . ."
        Me.BtnSearchExpiry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelCardOps
        '
        Me.PanelCardOps.BackColor = System.Drawing.Color.White
        Me.PanelCardOps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCardOps.Controls.Add(Me.BtnResetRecorder)
        Me.PanelCardOps.Controls.Add(Me.BtnInitializeCard)
        Me.PanelCardOps.Controls.Add(Me.BtnRewriteCard)
        Me.PanelCardOps.Location = New System.Drawing.Point(645, 367)
        Me.PanelCardOps.Name = "Panel1"
        Me.PanelCardOps.Size = New System.Drawing.Size(257, 59)
        Me.PanelCardOps.TabIndex = 68
        '
        'BtnResetRecorder
        '
        Me.BtnResetRecorder.Appearance = Appearance152
        Me.BtnResetRecorder.BackColor = System.Drawing.Color.Transparent
        Me.BtnResetRecorder.ConHover = True
        Me.BtnResetRecorder.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnResetRecorder.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnResetRecorder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecorder.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnResetRecorder.Image = Nothing
        Me.BtnResetRecorder.Location = New System.Drawing.Point(171, 6)
        Me.BtnResetRecorder.Name = "BtnResetGrabadora"
        Me.BtnResetRecorder.PressedAppearance = Appearance152
        Me.BtnResetRecorder.Size = New System.Drawing.Size(76, 48)
        Me.BtnResetRecorder.TabIndex = 59
        Me.BtnResetRecorder.Text = "Reset Grabadora"
        Me.BtnResetRecorder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnResetRecorder.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnInitializeCard
        '
        Me.BtnInitializeCard.Appearance = Appearance106
        Me.BtnInitializeCard.BackColor = System.Drawing.Color.Transparent
        Me.BtnInitializeCard.ConHover = True
        Me.BtnInitializeCard.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnInitializeCard.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnInitializeCard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInitializeCard.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnInitializeCard.Image = Nothing
        Me.BtnInitializeCard.Location = New System.Drawing.Point(89, 6)
        Me.BtnInitializeCard.Name = "BtnInicializarTarjeta"
        Me.BtnInitializeCard.PressedAppearance = Appearance106
        Me.BtnInitializeCard.Size = New System.Drawing.Size(76, 48)
        Me.BtnInitializeCard.TabIndex = 58
        Me.BtnInitializeCard.Text = "Inicializar Tarjeta"
        Me.BtnInitializeCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnInitializeCard.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnRewriteCard
        '
        Me.BtnRewriteCard.Appearance = Appearance1
        Me.BtnRewriteCard.BackColor = System.Drawing.Color.Transparent
        Me.BtnRewriteCard.ConHover = True
        Me.BtnRewriteCard.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnRewriteCard.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnRewriteCard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRewriteCard.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnRewriteCard.Image = Nothing
        Me.BtnRewriteCard.Location = New System.Drawing.Point(7, 6)
        Me.BtnRewriteCard.Name = "BtnRegrabarTarjeta"
        Me.BtnRewriteCard.PressedAppearance = Appearance1
        Me.BtnRewriteCard.Size = New System.Drawing.Size(76, 48)
        Me.BtnRewriteCard.TabIndex = 57
        Me.BtnRewriteCard.Text = "Regrabar Tarjeta"
        Me.BtnRewriteCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnRewriteCard.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelExit
        '
        Me.PanelExit.BackColor = System.Drawing.Color.White
        Me.PanelExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelExit.Controls.Add(Me.BtnExit)
        Me.PanelExit.Location = New System.Drawing.Point(645, 433)
        Me.PanelExit.Name = "Panel6"
        Me.PanelExit.Size = New System.Drawing.Size(257, 59)
        Me.PanelExit.TabIndex = 69
        '
        'CardReloadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 503)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvTarjetasRecargas"
        Me.ShowInTaskbar = False
        Me.Text = "CARGA DE TARJETAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelActions.ResumeLayout(False)
        CType(Me.OptCardType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCardData.ResumeLayout(False)
        Me.PanelDate.ResumeLayout(False)
        Me.PanelPayment.ResumeLayout(False)
        Me.PanelCardOps.ResumeLayout(False)
        Me.PanelExit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelActions As System.Windows.Forms.Panel
    Friend WithEvents BtnLoadBalance As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnLastAnonymous As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnNextAnonymous As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnSearchCustomer As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OptCardType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents PanelCardData As System.Windows.Forms.Panel
    Friend WithEvents CalculatorPad As CapaUtil.zCalculadora
    Friend WithEvents BtnCardNumber As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnIncrement As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblIncrement As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BtnPay As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblPay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblBalance As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelCardNumber As System.Windows.Forms.Label
    Friend WithEvents LblHolderName As System.Windows.Forms.Label
    Friend WithEvents LblPaymentMethod As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnPaymentMethod As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblCardNumber As System.Windows.Forms.Label
    Friend WithEvents LblPaymentDesc As System.Windows.Forms.Label
    Friend WithEvents PanelDate As System.Windows.Forms.Panel
    Friend WithEvents BtnDate As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblDate As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelDateTitle As System.Windows.Forms.Label
    Friend WithEvents BtnRefundBalance As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnBlockToggle As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnCancelCard As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnMovements As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelPayment As System.Windows.Forms.Panel
    Friend WithEvents PanelCardOps As System.Windows.Forms.Panel
    Friend WithEvents BtnResetRecorder As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnInitializeCard As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnRewriteCard As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelExit As System.Windows.Forms.Panel
    Friend WithEvents LblBlockedWarning As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents BtnMassAnonymous As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnClearExpiry As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblExpiry As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelExpiry As System.Windows.Forms.Label
    Friend WithEvents BtnSearchExpiry As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblExpiredWarning As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents BtnUpdateExpiry As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDuplicateCard As CapaUtil.TellaNoBotonSinFoco
End Class
