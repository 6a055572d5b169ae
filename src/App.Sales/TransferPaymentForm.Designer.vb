<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferPaymentForm : Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ParseFormatAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Pagos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPago")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregado")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetaInfo")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PaymentButton7 = New Infragistics.Win.Misc.UltraButton()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentButton6 = New Infragistics.Win.Misc.UltraButton()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentButton5 = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethodsPanel = New System.Windows.Forms.Panel()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.PointsAmountLabel = New System.Windows.Forms.Label()
        Me.PointsTotalLabel = New System.Windows.Forms.Label()
        Me.TotalPanel = New System.Windows.Forms.Panel()
        Me.TotalGroupPanel = New System.Windows.Forms.Panel()
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalDescriptionLabel = New System.Windows.Forms.Label()
        Me.PointsLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentsPanel = New System.Windows.Forms.Panel()
        Me.PendingAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PendingDescriptionLabel = New System.Windows.Forms.Label()
        Me.CancelPaymentButton = New CapaUtil.TellaNoBotonClick()
        Me.PaymentsGrid = New CapaUtil.TellaNoGrid()
        Me.PaidAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PaidDescriptionLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PaymentMethodsPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        Me.TotalGroupPanel.SuspendLayout()
        Me.PointsLayoutPanel.SuspendLayout()
        Me.PaymentsPanel.SuspendLayout()
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 531)
        Me.PanelPie.Size = New System.Drawing.Size(709, 70)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PaymentsPanel)
        Me.PanelPpal.Controls.Add(Me.PointsLayoutPanel)
        Me.PanelPpal.Controls.Add(Me.TotalPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.PaymentMethodsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(709, 601)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentMethodsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PointsLayoutPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentsPanel, 0)
        '
        'PaymentButton7
        '
        Me.PaymentButton7.AcceptsFocus = False
        Me.PaymentButton7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton7.Appearance = Appearance1
        Me.PaymentButton7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton7.Location = New System.Drawing.Point(3, 355)
        Me.PaymentButton7.Name = "BtnFP7"
        Me.PaymentButton7.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton7.TabIndex = 66
        Me.PaymentButton7.Text = "UltraButton7"
        '
        'NextButton
        '
        Me.NextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextButton.Appearance = ParseFormatAppearance1
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(311, 359)
        Me.NextButton.Name = "BtnSiguiente"
        Me.NextButton.PressedAppearance = ParseFormatAppearance1
        Me.NextButton.Size = New System.Drawing.Size(47, 40)
        Me.NextButton.TabIndex = 56
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'PaymentButton6
        '
        Me.PaymentButton6.AcceptsFocus = False
        Me.PaymentButton6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ParseFormatAppearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton6.Appearance = ParseFormatAppearance2
        Me.PaymentButton6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton6.Location = New System.Drawing.Point(3, 298)
        Me.PaymentButton6.Name = "BtnFP6"
        Me.PaymentButton6.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton6.TabIndex = 65
        Me.PaymentButton6.Text = "UltraButton6"
        '
        'PreviousButton
        '
        Me.PreviousButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviousButton.Appearance = ParseFormatAppearance3
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anterior
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(311, 15)
        Me.PreviousButton.Name = "BtnAnterior"
        Me.PreviousButton.PressedAppearance = ParseFormatAppearance3
        Me.PreviousButton.Size = New System.Drawing.Size(47, 40)
        Me.PreviousButton.TabIndex = 55
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'PaymentButton5
        '
        Me.PaymentButton5.AcceptsFocus = False
        Me.PaymentButton5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ParseFormatAppearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton5.Appearance = ParseFormatAppearance4
        Me.PaymentButton5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton5.Location = New System.Drawing.Point(3, 241)
        Me.PaymentButton5.Name = "BtnFP5"
        Me.PaymentButton5.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton5.TabIndex = 64
        Me.PaymentButton5.Text = "UltraButton5"
        '
        'PaymentButton4
        '
        Me.PaymentButton4.AcceptsFocus = False
        Me.PaymentButton4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ParseFormatAppearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton4.Appearance = ParseFormatAppearance5
        Me.PaymentButton4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton4.Location = New System.Drawing.Point(3, 184)
        Me.PaymentButton4.Name = "BtnFP4"
        Me.PaymentButton4.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton4.TabIndex = 63
        Me.PaymentButton4.Text = "UltraButton4"
        '
        'PaymentButton1
        '
        Me.PaymentButton1.AcceptsFocus = False
        Me.PaymentButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ParseFormatAppearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton1.Appearance = ParseFormatAppearance6
        Me.PaymentButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton1.Location = New System.Drawing.Point(3, 13)
        Me.PaymentButton1.Name = "BtnFP1"
        Me.PaymentButton1.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton1.TabIndex = 60
        Me.PaymentButton1.Text = "NOMBRE DE CLIENTE DE EJEMPLO MUY LARGO"
        '
        'PaymentButton3
        '
        Me.PaymentButton3.AcceptsFocus = False
        Me.PaymentButton3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ParseFormatAppearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton3.Appearance = ParseFormatAppearance7
        Me.PaymentButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton3.Location = New System.Drawing.Point(3, 127)
        Me.PaymentButton3.Name = "BtnFP3"
        Me.PaymentButton3.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton3.TabIndex = 62
        Me.PaymentButton3.Text = "UltraButton3"
        '
        'PaymentButton2
        '
        Me.PaymentButton2.AcceptsFocus = False
        Me.PaymentButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentButton2.Appearance = Appearance2
        Me.PaymentButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentButton2.Location = New System.Drawing.Point(3, 70)
        Me.PaymentButton2.Name = "BtnFP2"
        Me.PaymentButton2.Size = New System.Drawing.Size(302, 45)
        Me.PaymentButton2.TabIndex = 61
        Me.PaymentButton2.Text = "UltraButton2"
        '
        'PaymentMethodsPanel
        '
        Me.PaymentMethodsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentMethodsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton7)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton1)
        Me.PaymentMethodsPanel.Controls.Add(Me.NextButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton2)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton6)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton3)
        Me.PaymentMethodsPanel.Controls.Add(Me.PreviousButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton4)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentButton5)
        Me.PaymentMethodsPanel.Location = New System.Drawing.Point(6, 83)
        Me.PaymentMethodsPanel.Name = "PanelFormasPago"
        Me.PaymentMethodsPanel.Size = New System.Drawing.Size(366, 416)
        Me.PaymentMethodsPanel.TabIndex = 66
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.White
        Me.Calculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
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
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(381, 83)
        Me.Calculator.MargenDer = 5
        Me.Calculator.MargenInf = 5
        Me.Calculator.MargenIzq = 5
        Me.Calculator.MargenSup = 5
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(321, 270)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CustomerNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.ForeColor = System.Drawing.Color.White
        Me.CustomerNameLabel.Location = New System.Drawing.Point(3, 0)
        Me.CustomerNameLabel.Name = "LblNomCli"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(288, 24)
        Me.CustomerNameLabel.TabIndex = 61
        Me.CustomerNameLabel.Text = "NOMBRE DEL CLIENTE"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PointsAmountLabel
        '
        Me.PointsAmountLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsAmountLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsAmountLabel.ForeColor = System.Drawing.Color.White
        Me.PointsAmountLabel.Location = New System.Drawing.Point(469, 0)
        Me.PointsAmountLabel.Name = "LblImpPts"
        Me.PointsAmountLabel.Size = New System.Drawing.Size(224, 24)
        Me.PointsAmountLabel.TabIndex = 63
        Me.PointsAmountLabel.Text = "IMPORTE PUNTOS: 325.25 EUROS"
        Me.PointsAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PointsTotalLabel
        '
        Me.PointsTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsTotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsTotalLabel.ForeColor = System.Drawing.Color.White
        Me.PointsTotalLabel.Location = New System.Drawing.Point(297, 0)
        Me.PointsTotalLabel.Name = "LblPts"
        Me.PointsTotalLabel.Size = New System.Drawing.Size(166, 24)
        Me.PointsTotalLabel.TabIndex = 62
        Me.PointsTotalLabel.Text = "TOTAL PUNTOS: 1563.52"
        Me.PointsTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalPanel
        '
        Me.TotalPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalPanel.BackColor = System.Drawing.Color.White
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalGroupPanel)
        Me.TotalPanel.Location = New System.Drawing.Point(6, 8)
        Me.TotalPanel.Name = "PanelTotal"
        Me.TotalPanel.Size = New System.Drawing.Size(697, 68)
        Me.TotalPanel.TabIndex = 72
        '
        'TotalGroupPanel
        '
        Me.TotalGroupPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalGroupPanel.BackColor = System.Drawing.Color.Navy
        Me.TotalGroupPanel.Controls.Add(Me.TotalAmountLabel)
        Me.TotalGroupPanel.Controls.Add(Me.TotalDescriptionLabel)
        Me.TotalGroupPanel.Location = New System.Drawing.Point(27, 3)
        Me.TotalGroupPanel.Name = "GroupBoxTotal"
        Me.TotalGroupPanel.Size = New System.Drawing.Size(641, 60)
        Me.TotalGroupPanel.TabIndex = 20
        '
        'TotalAmountLabel
        '
        Me.TotalAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.White
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalAmountLabel.Location = New System.Drawing.Point(437, 9)
        Me.TotalAmountLabel.Name = "LblTotalImp"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(191, 44)
        Me.TotalAmountLabel.TabIndex = 29
        Me.TotalAmountLabel.Text = "98836,00 €"
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalAmountLabel.Value = CType(New Decimal(New Integer() {9883600, 0, 0, 131072}), Object)
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalAmountLabel.VerFechaLimite = New Date(0L)
        Me.TotalAmountLabel.VerMoneda = True
        '
        'TotalDescriptionLabel
        '
        Me.TotalDescriptionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalDescriptionLabel.BackColor = System.Drawing.Color.White
        Me.TotalDescriptionLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDescriptionLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalDescriptionLabel.Location = New System.Drawing.Point(12, 9)
        Me.TotalDescriptionLabel.Name = "LblTotalDes"
        Me.TotalDescriptionLabel.Size = New System.Drawing.Size(433, 44)
        Me.TotalDescriptionLabel.TabIndex = 28
        Me.TotalDescriptionLabel.Text = "TOTAL DOCUMENTO:"
        Me.TotalDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PointsLayoutPanel
        '
        Me.PointsLayoutPanel.BackColor = System.Drawing.Color.Black
        Me.PointsLayoutPanel.ColumnCount = 3
        Me.PointsLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.39888!))
        Me.PointsLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.79109!))
        Me.PointsLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.86908!))
        Me.PointsLayoutPanel.Controls.Add(Me.CustomerNameLabel, 0, 0)
        Me.PointsLayoutPanel.Controls.Add(Me.PointsAmountLabel, 2, 0)
        Me.PointsLayoutPanel.Controls.Add(Me.PointsTotalLabel, 1, 0)
        Me.PointsLayoutPanel.Location = New System.Drawing.Point(6, 502)
        Me.PointsLayoutPanel.Name = "PanelPuntos"
        Me.PointsLayoutPanel.RowCount = 1
        Me.PointsLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PointsLayoutPanel.Size = New System.Drawing.Size(696, 24)
        Me.PointsLayoutPanel.TabIndex = 74
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(271, 18)
        Me.ExitButton.Name = "FuncionSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(151, 33)
        Me.ExitButton.TabIndex = 48
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PaymentsPanel
        '
        Me.PaymentsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsPanel.Controls.Add(Me.PendingAmountLabel)
        Me.PaymentsPanel.Controls.Add(Me.PendingDescriptionLabel)
        Me.PaymentsPanel.Controls.Add(Me.CancelPaymentButton)
        Me.PaymentsPanel.Controls.Add(Me.PaymentsGrid)
        Me.PaymentsPanel.Controls.Add(Me.PaidAmountLabel)
        Me.PaymentsPanel.Controls.Add(Me.PaidDescriptionLabel)
        Me.PaymentsPanel.Location = New System.Drawing.Point(381, 357)
        Me.PaymentsPanel.Name = "PanelPagos"
        Me.PaymentsPanel.Size = New System.Drawing.Size(321, 142)
        Me.PaymentsPanel.TabIndex = 76
        '
        'PendingAmountLabel
        '
        Me.PendingAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PendingAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.PendingAmountLabel.Location = New System.Drawing.Point(174, 116)
        Me.PendingAmountLabel.Name = "LblFPTotalPendienteImp"
        Me.PendingAmountLabel.Size = New System.Drawing.Size(87, 19)
        Me.PendingAmountLabel.TabIndex = 117
        Me.PendingAmountLabel.Text = "12345678,90 €"
        Me.PendingAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingAmountLabel.Value = CType(New Decimal(New Integer() {1234567890, 0, 0, 131072}), Object)
        Me.PendingAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.PendingAmountLabel.VerFechaLimite = New Date(0L)
        Me.PendingAmountLabel.VerMoneda = True
        '
        'PendingDescriptionLabel
        '
        Me.PendingDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingDescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PendingDescriptionLabel.Location = New System.Drawing.Point(7, 116)
        Me.PendingDescriptionLabel.Name = "LblFPTotalPendienteDes"
        Me.PendingDescriptionLabel.Size = New System.Drawing.Size(165, 19)
        Me.PendingDescriptionLabel.TabIndex = 116
        Me.PendingDescriptionLabel.Text = "Pendiente"
        Me.PendingDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelPaymentButton
        '
        Me.CancelPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelPaymentButton.CausesValidation = False
        Me.CancelPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelPaymentButton.Image = Global.My.Resources.Resources.remove_logo
        Me.CancelPaymentButton.Location = New System.Drawing.Point(281, 5)
        Me.CancelPaymentButton.Name = "BtnAnularPago"
        Me.CancelPaymentButton.Size = New System.Drawing.Size(34, 27)
        Me.CancelPaymentButton.TabIndex = 114
        Me.CancelPaymentButton.TabStop = False
        Me.CancelPaymentButton.UseVisualStyleBackColor = False
        '
        'PaymentsGrid
        '
        Me.PaymentsGrid.ArribaAbajo = False
        Me.PaymentsGrid.AsignarLayoutEdicion = False
        Me.PaymentsGrid.AsignarLayoutLectura = True
        Me.PaymentsGrid.BloquearEdicion = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.PaymentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PaymentsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PaymentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.PaymentsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PaymentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Me.PaymentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.PaymentsGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance13.BackColor = System.Drawing.Color.Khaki
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.PaymentsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance14.BackColor = System.Drawing.Color.SlateGray
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Appearance14.ForeColor = System.Drawing.Color.White
        Me.PaymentsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance14
        Me.PaymentsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PaymentsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PaymentsGrid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsGrid.Location = New System.Drawing.Point(7, 5)
        Me.PaymentsGrid.Name = "GridPagos"
        Me.PaymentsGrid.Size = New System.Drawing.Size(272, 87)
        Me.PaymentsGrid.TabIndex = 113
        '
        'PaidAmountLabel
        '
        Me.PaidAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaidAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.PaidAmountLabel.Location = New System.Drawing.Point(174, 94)
        Me.PaidAmountLabel.Name = "LblFPTotalPagadoImp"
        Me.PaidAmountLabel.Size = New System.Drawing.Size(87, 19)
        Me.PaidAmountLabel.TabIndex = 25
        Me.PaidAmountLabel.Text = "12345678,90 €"
        Me.PaidAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidAmountLabel.Value = CType(New Decimal(New Integer() {1234567890, 0, 0, 131072}), Object)
        Me.PaidAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.PaidAmountLabel.VerFechaLimite = New Date(0L)
        Me.PaidAmountLabel.VerMoneda = True
        '
        'PaidDescriptionLabel
        '
        Me.PaidDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidDescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PaidDescriptionLabel.Location = New System.Drawing.Point(7, 94)
        Me.PaidDescriptionLabel.Name = "LblFPTotalPagadoDes"
        Me.PaidDescriptionLabel.Size = New System.Drawing.Size(165, 19)
        Me.PaidDescriptionLabel.TabIndex = 24
        Me.PaidDescriptionLabel.Text = "Pagado"
        Me.PaidDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransferPaymentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(709, 601)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(400, 180)
        Me.Name = "FormTpvTransferenciaDePago_v32"
        Me.ShowInTaskbar = False
        Me.Text = "TRANSFERENCIA DE PAGO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PaymentMethodsPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        Me.TotalGroupPanel.ResumeLayout(False)
        Me.PointsLayoutPanel.ResumeLayout(False)
        Me.PaymentsPanel.ResumeLayout(False)
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentButton5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentButton6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentButton7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethodsPanel As System.Windows.Forms.Panel
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents PointsAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PointsTotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalGroupPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PointsLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentsPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PendingAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CancelPaymentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaidAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidDescriptionLabel As System.Windows.Forms.Label

End Class
