<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VatSummaryForm
    Inherits CapaUtil.FormBaseVisual

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.ReportOptionsPanel = New System.Windows.Forms.Panel()
		Me.GroupedAllDocumentsButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.BottomBarPanel = New System.Windows.Forms.Panel()
		Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.CorrectiveInvoicesButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.GroupedTablesButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.GroupedBarButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.DeliveryNotesButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.GeneralTablesButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.GeneralBarButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.RupturePanel = New System.Windows.Forms.Panel()
		Me.FooterButtonsPanel = New System.Windows.Forms.Panel()
		Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
		Me.RuptureAmountBox = New CapaUtil.TellaNoLabelFormat()
		Me.GroupLimitLabel = New System.Windows.Forms.Label()
		Me.CalculatorControl = New CapaUtil.zCalculadora()
		Me.RuptureByCreditCheckBox = New System.Windows.Forms.CheckBox()
		Me.PanelPpal.SuspendLayout()
		Me.ReportOptionsPanel.SuspendLayout()
		Me.BottomBarPanel.SuspendLayout()
		Me.RupturePanel.SuspendLayout()
		Me.FooterButtonsPanel.SuspendLayout()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.RupturePanel)
		Me.PanelPpal.Controls.Add(Me.ReportOptionsPanel)
		Me.PanelPpal.Size = New System.Drawing.Size(745, 363)
		'
		'ReportOptionsPanel
		'
		Me.ReportOptionsPanel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ReportOptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ReportOptionsPanel.Controls.Add(Me.GroupedAllDocumentsButton)
		Me.ReportOptionsPanel.Controls.Add(Me.BottomBarPanel)
		Me.ReportOptionsPanel.Controls.Add(Me.CorrectiveInvoicesButton)
		Me.ReportOptionsPanel.Controls.Add(Me.GroupedTablesButton)
		Me.ReportOptionsPanel.Controls.Add(Me.GroupedBarButton)
		Me.ReportOptionsPanel.Controls.Add(Me.DeliveryNotesButton)
		Me.ReportOptionsPanel.Controls.Add(Me.GeneralTablesButton)
		Me.ReportOptionsPanel.Controls.Add(Me.GeneralBarButton)
		Me.ReportOptionsPanel.Location = New System.Drawing.Point(5, 5)
		Me.ReportOptionsPanel.Name = "Panel1"
		Me.ReportOptionsPanel.Size = New System.Drawing.Size(735, 353)
		Me.ReportOptionsPanel.TabIndex = 0
		'
		'GroupedAllDocumentsButton
		'
		Me.GroupedAllDocumentsButton.Appearance = Appearance1
		Me.GroupedAllDocumentsButton.BackColor = System.Drawing.Color.Transparent
		Me.GroupedAllDocumentsButton.ConHover = True
		Me.GroupedAllDocumentsButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.GroupedAllDocumentsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.GroupedAllDocumentsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupedAllDocumentsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.GroupedAllDocumentsButton.Image = Nothing
		Me.GroupedAllDocumentsButton.Location = New System.Drawing.Point(385, 206)
		Me.GroupedAllDocumentsButton.Name = "Opcion8"
		Me.GroupedAllDocumentsButton.PressedAppearance = Appearance1
		Me.GroupedAllDocumentsButton.Size = New System.Drawing.Size(306, 37)
		Me.GroupedAllDocumentsButton.TabIndex = 45
		Me.GroupedAllDocumentsButton.Tag = "8"
		Me.GroupedAllDocumentsButton.Text = "Listado General  Agrupado (Todos los Documentos)"
		Me.GroupedAllDocumentsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.GroupedAllDocumentsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'BottomBarPanel
		'
		Me.BottomBarPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.BottomBarPanel.Controls.Add(Me.ExitButton)
		Me.BottomBarPanel.Controls.Add(Me.HelpButton)
		Me.BottomBarPanel.Location = New System.Drawing.Point(-1, 270)
		Me.BottomBarPanel.Name = "Panel4"
		Me.BottomBarPanel.Size = New System.Drawing.Size(735, 82)
		Me.BottomBarPanel.TabIndex = 44
		'
		'ExitButton
		'
		Me.ExitButton.Appearance = Appearance2
		Me.ExitButton.BackColor = System.Drawing.Color.Transparent
		Me.ExitButton.ConHover = True
		Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
		Me.ExitButton.Image = Nothing
		Me.ExitButton.Location = New System.Drawing.Point(112, 21)
		Me.ExitButton.Name = "Salir"
		Me.ExitButton.PressedAppearance = Appearance2
		Me.ExitButton.Size = New System.Drawing.Size(187, 41)
		Me.ExitButton.TabIndex = 41
		Me.ExitButton.Text = "Salir"
		Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
		'
		'HelpButton
		'
		Me.HelpButton.Appearance = Appearance3
		Me.HelpButton.BackColor = System.Drawing.Color.Transparent
		Me.HelpButton.ConHover = True
		Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
		Me.HelpButton.Image = Nothing
		Me.HelpButton.Location = New System.Drawing.Point(436, 21)
		Me.HelpButton.Name = "Ayuda"
		Me.HelpButton.PressedAppearance = Appearance3
		Me.HelpButton.Size = New System.Drawing.Size(187, 41)
		Me.HelpButton.TabIndex = 43
		Me.HelpButton.Tag = "6"
		Me.HelpButton.Text = "Ayuda"
		Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
		'
		'CorrectiveInvoicesButton
		'
		Me.CorrectiveInvoicesButton.Appearance = Appearance4
		Me.CorrectiveInvoicesButton.BackColor = System.Drawing.Color.Transparent
		Me.CorrectiveInvoicesButton.ConHover = True
		Me.CorrectiveInvoicesButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.CorrectiveInvoicesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.CorrectiveInvoicesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CorrectiveInvoicesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.CorrectiveInvoicesButton.Image = Nothing
		Me.CorrectiveInvoicesButton.Location = New System.Drawing.Point(37, 206)
		Me.CorrectiveInvoicesButton.Name = "Opcion7"
		Me.CorrectiveInvoicesButton.PressedAppearance = Appearance4
		Me.CorrectiveInvoicesButton.Size = New System.Drawing.Size(294, 37)
		Me.CorrectiveInvoicesButton.TabIndex = 42
		Me.CorrectiveInvoicesButton.Tag = "3"
		Me.CorrectiveInvoicesButton.Text = "Listado General  FACTURAS RECTIFICATIVAS"
		Me.CorrectiveInvoicesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CorrectiveInvoicesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'GroupedTablesButton
		'
		Me.GroupedTablesButton.Appearance = Appearance5
		Me.GroupedTablesButton.BackColor = System.Drawing.Color.Transparent
		Me.GroupedTablesButton.ConHover = True
		Me.GroupedTablesButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.GroupedTablesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.GroupedTablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupedTablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.GroupedTablesButton.Image = Nothing
		Me.GroupedTablesButton.Location = New System.Drawing.Point(385, 87)
		Me.GroupedTablesButton.Name = "Opcion5"
		Me.GroupedTablesButton.PressedAppearance = Appearance5
		Me.GroupedTablesButton.Size = New System.Drawing.Size(306, 37)
		Me.GroupedTablesButton.TabIndex = 40
		Me.GroupedTablesButton.Tag = "5"
		Me.GroupedTablesButton.Text = "Listado Agrupado FRA.SIM. DE MESAS"
		Me.GroupedTablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.GroupedTablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'GroupedBarButton
		'
		Me.GroupedBarButton.Appearance = Appearance6
		Me.GroupedBarButton.BackColor = System.Drawing.Color.Transparent
		Me.GroupedBarButton.ConHover = True
		Me.GroupedBarButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.GroupedBarButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.GroupedBarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupedBarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.GroupedBarButton.Image = Nothing
		Me.GroupedBarButton.Location = New System.Drawing.Point(385, 26)
		Me.GroupedBarButton.Name = "Opcion4"
		Me.GroupedBarButton.PressedAppearance = Appearance6
		Me.GroupedBarButton.Size = New System.Drawing.Size(306, 37)
		Me.GroupedBarButton.TabIndex = 39
		Me.GroupedBarButton.Tag = "2"
		Me.GroupedBarButton.Text = "Listado Agrupado FRA.SIM. DE BARRA"
		Me.GroupedBarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.GroupedBarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'DeliveryNotesButton
		'
		Me.DeliveryNotesButton.Appearance = Appearance7
		Me.DeliveryNotesButton.BackColor = System.Drawing.Color.Transparent
		Me.DeliveryNotesButton.ConHover = True
		Me.DeliveryNotesButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.DeliveryNotesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.DeliveryNotesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DeliveryNotesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.DeliveryNotesButton.Image = Nothing
		Me.DeliveryNotesButton.Location = New System.Drawing.Point(37, 144)
		Me.DeliveryNotesButton.Name = "Opcion6"
		Me.DeliveryNotesButton.PressedAppearance = Appearance7
		Me.DeliveryNotesButton.Size = New System.Drawing.Size(294, 37)
		Me.DeliveryNotesButton.TabIndex = 38
		Me.DeliveryNotesButton.Tag = "7"
		Me.DeliveryNotesButton.Text = "Listado General  FACTURAS DE ALBARANES"
		Me.DeliveryNotesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.DeliveryNotesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'GeneralTablesButton
		'
		Me.GeneralTablesButton.Appearance = Appearance8
		Me.GeneralTablesButton.BackColor = System.Drawing.Color.Transparent
		Me.GeneralTablesButton.ConHover = True
		Me.GeneralTablesButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.GeneralTablesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.GeneralTablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GeneralTablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.GeneralTablesButton.Image = Nothing
		Me.GeneralTablesButton.Location = New System.Drawing.Point(37, 87)
		Me.GeneralTablesButton.Name = "Opcion2"
		Me.GeneralTablesButton.PressedAppearance = Appearance8
		Me.GeneralTablesButton.Size = New System.Drawing.Size(294, 37)
		Me.GeneralTablesButton.TabIndex = 36
		Me.GeneralTablesButton.Tag = "4"
		Me.GeneralTablesButton.Text = "Listado General FRA.SIM. DE MESAS"
		Me.GeneralTablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.GeneralTablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'GeneralBarButton
		'
		Me.GeneralBarButton.Appearance = Appearance9
		Me.GeneralBarButton.BackColor = System.Drawing.Color.Transparent
		Me.GeneralBarButton.ConHover = True
		Me.GeneralBarButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.GeneralBarButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.GeneralBarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GeneralBarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.GeneralBarButton.Image = Nothing
		Me.GeneralBarButton.Location = New System.Drawing.Point(37, 26)
		Me.GeneralBarButton.Name = "Opcion1"
		Me.GeneralBarButton.PressedAppearance = Appearance9
		Me.GeneralBarButton.Size = New System.Drawing.Size(294, 37)
		Me.GeneralBarButton.TabIndex = 35
		Me.GeneralBarButton.Tag = "1"
		Me.GeneralBarButton.Text = "Listado General FRA.SIM. DE BARRA"
		Me.GeneralBarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.GeneralBarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'RupturePanel
		'
		Me.RupturePanel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.RupturePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.RupturePanel.Controls.Add(Me.FooterButtonsPanel)
		Me.RupturePanel.Controls.Add(Me.BrowseButton)
		Me.RupturePanel.Controls.Add(Me.RuptureAmountBox)
		Me.RupturePanel.Controls.Add(Me.GroupLimitLabel)
		Me.RupturePanel.Controls.Add(Me.CalculatorControl)
		Me.RupturePanel.Controls.Add(Me.RuptureByCreditCheckBox)
		Me.RupturePanel.Location = New System.Drawing.Point(5, 5)
		Me.RupturePanel.Name = "Panel2"
		Me.RupturePanel.Size = New System.Drawing.Size(735, 353)
		Me.RupturePanel.TabIndex = 1
		Me.RupturePanel.Visible = False
		'
		'FooterButtonsPanel
		'
		Me.FooterButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.FooterButtonsPanel.Controls.Add(Me.CancelButton)
		Me.FooterButtonsPanel.Controls.Add(Me.AcceptButton)
		Me.FooterButtonsPanel.Location = New System.Drawing.Point(-1, 270)
		Me.FooterButtonsPanel.Name = "Panel3"
		Me.FooterButtonsPanel.Size = New System.Drawing.Size(735, 87)
		Me.FooterButtonsPanel.TabIndex = 8
		'
		'CancelButton
		'
		Me.CancelButton.Appearance = Appearance10
		Me.CancelButton.BackColor = System.Drawing.Color.Transparent
		Me.CancelButton.ConHover = True
		Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
		Me.CancelButton.Image = Nothing
		Me.CancelButton.Location = New System.Drawing.Point(59, 21)
		Me.CancelButton.Name = "Cancelar"
		Me.CancelButton.PressedAppearance = Appearance10
		Me.CancelButton.Size = New System.Drawing.Size(135, 41)
		Me.CancelButton.TabIndex = 6
		Me.CancelButton.Text = "Cancelar"
		Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
		'
		'AcceptButton
		'
		Me.AcceptButton.Appearance = Appearance11
		Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
		Me.AcceptButton.ConHover = True
		Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
		Me.AcceptButton.Image = Nothing
		Me.AcceptButton.Location = New System.Drawing.Point(541, 21)
		Me.AcceptButton.Name = "Aceptar"
		Me.AcceptButton.PressedAppearance = Appearance11
		Me.AcceptButton.Size = New System.Drawing.Size(135, 41)
		Me.AcceptButton.TabIndex = 5
		Me.AcceptButton.Text = "Aceptar"
		Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
		'
		'BrowseButton
		'
		Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
		Me.BrowseButton.CausesValidation = False
		Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BrowseButton.Location = New System.Drawing.Point(430, 86)
		Me.BrowseButton.Name = "Boton"
		Me.BrowseButton.Size = New System.Drawing.Size(56, 27)
		Me.BrowseButton.TabIndex = 4
		Me.BrowseButton.TabStop = False
		Me.BrowseButton.Text = ". . ."
		Me.BrowseButton.UseVisualStyleBackColor = False
		'
		'RuptureAmountBox
		'
		Me.RuptureAmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.RuptureAmountBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.RuptureAmountBox.Location = New System.Drawing.Point(321, 86)
		Me.RuptureAmountBox.Name = "ImpRuptura"
		Me.RuptureAmountBox.Size = New System.Drawing.Size(103, 27)
		Me.RuptureAmountBox.TabIndex = 3
		Me.RuptureAmountBox.Value = Nothing
		Me.RuptureAmountBox.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
		Me.RuptureAmountBox.VerFechaLimite = New Date(CType(0, Long))
		'
		'GroupLimitLabel
		'
		Me.GroupLimitLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.GroupLimitLabel.Location = New System.Drawing.Point(16, 86)
		Me.GroupLimitLabel.Name = "Label2"
		Me.GroupLimitLabel.Size = New System.Drawing.Size(299, 27)
		Me.GroupLimitLabel.TabIndex = 2
		Me.GroupLimitLabel.Text = "Agrupar en Cantidad Inferior o Igual a :"
		Me.GroupLimitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CalculatorControl
		'
		Me.CalculatorControl.AnguloGradienteTeclas = 40.0!
		Me.CalculatorControl.BackColor = System.Drawing.Color.Black
		Me.CalculatorControl.BackColorInterior = System.Drawing.Color.WhiteSmoke
		Me.CalculatorControl.BackColorPantalla = System.Drawing.Color.Black
		Me.CalculatorControl.BordeExternoTeclas = CType(3, Short)
		Me.CalculatorControl.BordeInternoTeclas = CType(2, Short)
		Me.CalculatorControl.BorderColor = System.Drawing.Color.Black
		Me.CalculatorControl.BorderRadius = 0
		Me.CalculatorControl.BorderSize = 1
		Me.CalculatorControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CalculatorControl.CerosALaIzquierda = False
		Me.CalculatorControl.ColorBaseRestyling = System.Drawing.Color.Empty
		Me.CalculatorControl.ColorTexto = System.Drawing.Color.Empty
		Me.CalculatorControl.EnabledTeclas = True
		Me.CalculatorControl.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
		Me.CalculatorControl.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
		Me.CalculatorControl.ForeColorPantalla = System.Drawing.Color.White
		Me.CalculatorControl.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
		Me.CalculatorControl.LabCal = ""
		Me.CalculatorControl.Location = New System.Drawing.Point(522, 15)
		Me.CalculatorControl.MargenDer = CType(3, Short)
		Me.CalculatorControl.MargenInf = CType(4, Short)
		Me.CalculatorControl.MargenIzq = CType(3, Short)
		Me.CalculatorControl.MargenSup = CType(3, Short)
		Me.CalculatorControl.Name = "Calcul"
		Me.CalculatorControl.PantallaHeight = 25
		Me.CalculatorControl.PantallaVisible = True
		Me.CalculatorControl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.CalculatorControl.RadioTeclas = CType(4, Short)
		Me.CalculatorControl.SeparacionVerBtn = CType(0, Short)
		Me.CalculatorControl.SeparacionVerPant = CType(5, Short)
		Me.CalculatorControl.SeperacionHorBtn = CType(0, Short)
		Me.CalculatorControl.Size = New System.Drawing.Size(198, 242)
		Me.CalculatorControl.TabIndex = 0
		Me.CalculatorControl.TabStop = False
		Me.CalculatorControl.TamanyoSombraTeclas = CType(2, Short)
		'
		'RuptureByCreditCheckBox
		'
		Me.RuptureByCreditCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.RuptureByCreditCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.RuptureByCreditCheckBox.Location = New System.Drawing.Point(19, 135)
		Me.RuptureByCreditCheckBox.Name = "Abono"
		Me.RuptureByCreditCheckBox.Size = New System.Drawing.Size(231, 21)
		Me.RuptureByCreditCheckBox.TabIndex = 0
		Me.RuptureByCreditCheckBox.Text = "RUPTURA POR ABONO"
		Me.RuptureByCreditCheckBox.UseVisualStyleBackColor = True
		'
		'VatSummaryForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(745, 363)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.KeyPreview = True
		Me.Name = "zFormSubMenuInformes"
		Me.ShowInTaskbar = False
		Me.Text = "RESUMEN IVA"
		Me.PanelPpal.ResumeLayout(False)
		Me.ReportOptionsPanel.ResumeLayout(False)
		Me.BottomBarPanel.ResumeLayout(False)
		Me.RupturePanel.ResumeLayout(False)
		Me.FooterButtonsPanel.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents ReportOptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents GeneralTablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GeneralBarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupedTablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupedBarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveryNotesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RupturePanel As System.Windows.Forms.Panel
    Friend WithEvents RuptureByCreditCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RuptureAmountBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupLimitLabel As System.Windows.Forms.Label
    Friend WithEvents CalculatorControl As CapaUtil.zCalculadora
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CorrectiveInvoicesButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FooterButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomBarPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupedAllDocumentsButton As CapaUtil.TellaNoBotonSinFoco
End Class
