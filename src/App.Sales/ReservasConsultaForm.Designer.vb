<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservasConsultaForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_CabeceraConsulta", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DiaYHora")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesas")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Reservas_Mesas_Reservas_Cabecera2")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora", 0)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Reservas_Mesas_Reservas_Cabecera2", 0)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Reserva")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Me.FechaInicialDateTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.FechaFinalDateTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SalonInicialLabel = New System.Windows.Forms.Label()
        Me.SalonInicialMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.SalonFinalMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.TurnoFinalMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.TurnoInicialMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TurnoInicialLabel = New System.Windows.Forms.Label()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.FiltrosPanel = New System.Windows.Forms.Panel()
        Me.HoraInicialGroupBox = New System.Windows.Forms.GroupBox()
        Me.BotonMinutoInicialMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonMinutoInicialMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonHoraMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonHoraInicialMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.HoraInicialEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.HoraFinalGroupBox = New System.Windows.Forms.GroupBox()
        Me.BotonMinutoFinalMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonMinutoFinalMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonHoraFinalMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonHoraFinalMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.HoraFinalEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.BotonTurnoInicial = New CapaUtil.TellaNoBotonClick()
        Me.BotonFechaFinal = New CapaUtil.TellaNoBotonClick()
        Me.BotonSalonInicial = New CapaUtil.TellaNoBotonClick()
        Me.BotonTurnoFinal = New CapaUtil.TellaNoBotonClick()
        Me.BotonSalonFinal = New CapaUtil.TellaNoBotonClick()
        Me.BotonFechaInicial = New CapaUtil.TellaNoBotonClick()
        Me.BotonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonBuscar = New CapaUtil.TellaNoBotonSinFoco()
        Me.CalcManager = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.BotonBorrarReserva = New CapaUtil.TellaNoBotonClick()
        Me.BotonEditarReserva = New CapaUtil.TellaNoBotonClick()
        Me.BotonPaginaMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonLineaMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonLineaMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonPaginaMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReservasGrid = New CapaUtil.TellaNoGrid()
        Me.ReservasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReservas = New CapaDatos.DsReservas()
        Me.OpcionesToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ListadoReservasButton = New System.Windows.Forms.ToolStripButton()
        Me.ProductosReservadosButton = New System.Windows.Forms.ToolStripButton()
        Me.SpacerLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Separator = New System.Windows.Forms.ToolStripSeparator()
        Me.BorrarReservasButton = New System.Windows.Forms.ToolStripButton()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FechaInicialDateTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaFinalDateTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        Me.FiltrosPanel.SuspendLayout()
        Me.HoraInicialGroupBox.SuspendLayout()
        CType(Me.HoraInicialEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HoraFinalGroupBox.SuspendLayout()
        CType(Me.HoraFinalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.ReservasGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpcionesToolStrip.SuspendLayout()
        Me.BottomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Controls.Add(Me.TopPanel)
        Me.PanelPpal.Controls.Add(Me.BottomPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1010, 722)
        '
        'FechaInicialDateTimeEditor
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.FechaInicialDateTimeEditor.Appearance = Appearance1
        Me.FechaInicialDateTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.FechaInicialDateTimeEditor.Enabled = False
        Me.FechaInicialDateTimeEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicialDateTimeEditor.Location = New System.Drawing.Point(411, 5)
        Me.FechaInicialDateTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FechaInicialDateTimeEditor.Name = "FechaInicialUltraDateTime"
        Me.FechaInicialDateTimeEditor.Size = New System.Drawing.Size(89, 26)
        Me.FechaInicialDateTimeEditor.TabIndex = 24
        '
        'FechaFinalDateTimeEditor
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.FechaFinalDateTimeEditor.Appearance = Appearance2
        Me.FechaFinalDateTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.FechaFinalDateTimeEditor.Enabled = False
        Me.FechaFinalDateTimeEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinalDateTimeEditor.Location = New System.Drawing.Point(411, 39)
        Me.FechaFinalDateTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FechaFinalDateTimeEditor.Name = "FechaFinalUltraDateTime"
        Me.FechaFinalDateTimeEditor.Size = New System.Drawing.Size(89, 26)
        Me.FechaFinalDateTimeEditor.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(281, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 18)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "FECHA INICIAL"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(281, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 18)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "FECHA FINAL"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 18)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "SALÓN FINAL"
        '
        'SalonInicialLabel
        '
        Me.SalonInicialLabel.AutoSize = True
        Me.SalonInicialLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonInicialLabel.Location = New System.Drawing.Point(8, 9)
        Me.SalonInicialLabel.Name = "Label5"
        Me.SalonInicialLabel.Size = New System.Drawing.Size(115, 18)
        Me.SalonInicialLabel.TabIndex = 32
        Me.SalonInicialLabel.Text = "SALÓN INICIAL"
        '
        'SalonInicialMaskedEdit
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 11.0!
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.SalonInicialMaskedEdit.Appearance = Appearance3
        Me.SalonInicialMaskedEdit.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.SalonInicialMaskedEdit.Enabled = False
        Me.SalonInicialMaskedEdit.InputMask = "nnn"
        Me.SalonInicialMaskedEdit.Location = New System.Drawing.Point(132, 4)
        Me.SalonInicialMaskedEdit.Name = "SalonIniUltraMasked"
        Me.SalonInicialMaskedEdit.Nullable = False
        Me.SalonInicialMaskedEdit.PromptChar = " "c
        Me.SalonInicialMaskedEdit.Size = New System.Drawing.Size(42, 24)
        Me.SalonInicialMaskedEdit.TabIndex = 36
        '
        'SalonFinalMaskedEdit
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 11.0!
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.SalonFinalMaskedEdit.Appearance = Appearance4
        Me.SalonFinalMaskedEdit.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.SalonFinalMaskedEdit.Enabled = False
        Me.SalonFinalMaskedEdit.InputMask = "nnn"
        Me.SalonFinalMaskedEdit.Location = New System.Drawing.Point(132, 38)
        Me.SalonFinalMaskedEdit.Name = "SalonFinUltraMasked"
        Me.SalonFinalMaskedEdit.Nullable = False
        Me.SalonFinalMaskedEdit.PromptChar = " "c
        Me.SalonFinalMaskedEdit.Size = New System.Drawing.Size(42, 24)
        Me.SalonFinalMaskedEdit.TabIndex = 37
        '
        'TurnoFinalMaskedEdit
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 11.0!
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.TurnoFinalMaskedEdit.Appearance = Appearance5
        Me.TurnoFinalMaskedEdit.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.TurnoFinalMaskedEdit.Enabled = False
        Me.TurnoFinalMaskedEdit.InputMask = "nnn"
        Me.TurnoFinalMaskedEdit.Location = New System.Drawing.Point(714, 39)
        Me.TurnoFinalMaskedEdit.Name = "TurnoFinUltraMasked"
        Me.TurnoFinalMaskedEdit.Nullable = False
        Me.TurnoFinalMaskedEdit.PromptChar = " "c
        Me.TurnoFinalMaskedEdit.Size = New System.Drawing.Size(42, 24)
        Me.TurnoFinalMaskedEdit.TabIndex = 43
        '
        'TurnoInicialMaskedEdit
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 11.0!
        Appearance6.ForeColorDisabled = System.Drawing.Color.Black
        Me.TurnoInicialMaskedEdit.Appearance = Appearance6
        Me.TurnoInicialMaskedEdit.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.TurnoInicialMaskedEdit.Enabled = False
        Me.TurnoInicialMaskedEdit.InputMask = "nnn"
        Me.TurnoInicialMaskedEdit.Location = New System.Drawing.Point(714, 5)
        Me.TurnoInicialMaskedEdit.Name = "TurnoIniUltraMasked"
        Me.TurnoInicialMaskedEdit.Nullable = False
        Me.TurnoInicialMaskedEdit.PromptChar = " "c
        Me.TurnoInicialMaskedEdit.Size = New System.Drawing.Size(42, 24)
        Me.TurnoInicialMaskedEdit.TabIndex = 42
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(590, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 18)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "TURNO FINAL"
        '
        'TurnoInicialLabel
        '
        Me.TurnoInicialLabel.AutoSize = True
        Me.TurnoInicialLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnoInicialLabel.Location = New System.Drawing.Point(590, 10)
        Me.TurnoInicialLabel.Name = "Label7"
        Me.TurnoInicialLabel.Size = New System.Drawing.Size(119, 18)
        Me.TurnoInicialLabel.TabIndex = 38
        Me.TurnoInicialLabel.Text = "TURNO INICIAL"
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.White
        Me.TopPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopPanel.Controls.Add(Me.FiltrosPanel)
        Me.TopPanel.Controls.Add(Me.BotonSalir)
        Me.TopPanel.Controls.Add(Me.BotonBuscar)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "Panel1"
        Me.TopPanel.Size = New System.Drawing.Size(1010, 168)
        Me.TopPanel.TabIndex = 44
        '
        'FiltrosPanel
        '
        Me.FiltrosPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FiltrosPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FiltrosPanel.Controls.Add(Me.SalonInicialLabel)
        Me.FiltrosPanel.Controls.Add(Me.HoraInicialGroupBox)
        Me.FiltrosPanel.Controls.Add(Me.HoraFinalGroupBox)
        Me.FiltrosPanel.Controls.Add(Me.BotonTurnoInicial)
        Me.FiltrosPanel.Controls.Add(Me.FechaInicialDateTimeEditor)
        Me.FiltrosPanel.Controls.Add(Me.BotonFechaFinal)
        Me.FiltrosPanel.Controls.Add(Me.Label4)
        Me.FiltrosPanel.Controls.Add(Me.BotonSalonInicial)
        Me.FiltrosPanel.Controls.Add(Me.Label3)
        Me.FiltrosPanel.Controls.Add(Me.TurnoInicialLabel)
        Me.FiltrosPanel.Controls.Add(Me.BotonTurnoFinal)
        Me.FiltrosPanel.Controls.Add(Me.TurnoInicialMaskedEdit)
        Me.FiltrosPanel.Controls.Add(Me.SalonFinalMaskedEdit)
        Me.FiltrosPanel.Controls.Add(Me.SalonInicialMaskedEdit)
        Me.FiltrosPanel.Controls.Add(Me.TurnoFinalMaskedEdit)
        Me.FiltrosPanel.Controls.Add(Me.FechaFinalDateTimeEditor)
        Me.FiltrosPanel.Controls.Add(Me.Label6)
        Me.FiltrosPanel.Controls.Add(Me.Label2)
        Me.FiltrosPanel.Controls.Add(Me.BotonSalonFinal)
        Me.FiltrosPanel.Controls.Add(Me.BotonFechaInicial)
        Me.FiltrosPanel.Location = New System.Drawing.Point(0, -1)
        Me.FiltrosPanel.Name = "Panel3"
        Me.FiltrosPanel.Size = New System.Drawing.Size(840, 168)
        Me.FiltrosPanel.TabIndex = 49
        '
        'HoraInicialGroupBox
        '
        Me.HoraInicialGroupBox.Controls.Add(Me.BotonMinutoInicialMenos)
        Me.HoraInicialGroupBox.Controls.Add(Me.BotonMinutoInicialMas)
        Me.HoraInicialGroupBox.Controls.Add(Me.ZBotonHoraMenos)
        Me.HoraInicialGroupBox.Controls.Add(Me.BotonHoraInicialMas)
        Me.HoraInicialGroupBox.Controls.Add(Me.HoraInicialEditor)
        Me.HoraInicialGroupBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicialGroupBox.ForeColor = System.Drawing.Color.Black
        Me.HoraInicialGroupBox.Location = New System.Drawing.Point(147, 66)
        Me.HoraInicialGroupBox.Name = "GroupBoxEditarHora"
        Me.HoraInicialGroupBox.Size = New System.Drawing.Size(236, 96)
        Me.HoraInicialGroupBox.TabIndex = 65
        Me.HoraInicialGroupBox.TabStop = False
        Me.HoraInicialGroupBox.Text = "Hora Inicial"
        '
        'BotonMinutoInicialMenos
        '
        Me.BotonMinutoInicialMenos.Appearance = Appearance7
        Me.BotonMinutoInicialMenos.BackColor = System.Drawing.Color.Transparent
        Me.BotonMinutoInicialMenos.ConHover = True
        Me.BotonMinutoInicialMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonMinutoInicialMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonMinutoInicialMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonMinutoInicialMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BotonMinutoInicialMenos.Image = Nothing
        Me.BotonMinutoInicialMenos.Location = New System.Drawing.Point(178, 56)
        Me.BotonMinutoInicialMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonMinutoInicialMenos.Name = "ZBotonMinutoMenos"
        Me.BotonMinutoInicialMenos.PressedAppearance = Appearance7
        Me.BotonMinutoInicialMenos.Size = New System.Drawing.Size(51, 37)
        Me.BotonMinutoInicialMenos.TabIndex = 63
        Me.BotonMinutoInicialMenos.Text = Nothing
        Me.BotonMinutoInicialMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonMinutoInicialMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonMinutoInicialMas
        '
        Me.BotonMinutoInicialMas.Appearance = Appearance8
        Me.BotonMinutoInicialMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonMinutoInicialMas.ConHover = True
        Me.BotonMinutoInicialMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonMinutoInicialMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonMinutoInicialMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonMinutoInicialMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonMinutoInicialMas.Image = Nothing
        Me.BotonMinutoInicialMas.Location = New System.Drawing.Point(178, 15)
        Me.BotonMinutoInicialMas.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonMinutoInicialMas.Name = "ZBotonMinutoMas"
        Me.BotonMinutoInicialMas.PressedAppearance = Appearance8
        Me.BotonMinutoInicialMas.Size = New System.Drawing.Size(51, 37)
        Me.BotonMinutoInicialMas.TabIndex = 62
        Me.BotonMinutoInicialMas.Text = Nothing
        Me.BotonMinutoInicialMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonMinutoInicialMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ZBotonHoraMenos
        '
        Me.ZBotonHoraMenos.Appearance = Appearance9
        Me.ZBotonHoraMenos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonHoraMenos.ConHover = True
        Me.ZBotonHoraMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonHoraMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ZBotonHoraMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonHoraMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.ZBotonHoraMenos.Image = Nothing
        Me.ZBotonHoraMenos.Location = New System.Drawing.Point(4, 56)
        Me.ZBotonHoraMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonHoraMenos.Name = "ZBotonHoraMenos"
        Me.ZBotonHoraMenos.PressedAppearance = Appearance9
        Me.ZBotonHoraMenos.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonHoraMenos.TabIndex = 61
        Me.ZBotonHoraMenos.Text = Nothing
        Me.ZBotonHoraMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonHoraMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonHoraInicialMas
        '
        Me.BotonHoraInicialMas.Appearance = Appearance10
        Me.BotonHoraInicialMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonHoraInicialMas.ConHover = True
        Me.BotonHoraInicialMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonHoraInicialMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonHoraInicialMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonHoraInicialMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonHoraInicialMas.Image = Nothing
        Me.BotonHoraInicialMas.Location = New System.Drawing.Point(4, 15)
        Me.BotonHoraInicialMas.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonHoraInicialMas.Name = "ZBotonHoraMas"
        Me.BotonHoraInicialMas.PressedAppearance = Appearance10
        Me.BotonHoraInicialMas.Size = New System.Drawing.Size(51, 37)
        Me.BotonHoraInicialMas.TabIndex = 60
        Me.BotonHoraInicialMas.Text = Nothing
        Me.BotonHoraInicialMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonHoraInicialMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HoraInicialEditor
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.HoraInicialEditor.Appearance = Appearance11
        Me.HoraInicialEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.HoraInicialEditor.Enabled = False
        Me.HoraInicialEditor.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicialEditor.FormatString = ""
        Me.HoraInicialEditor.Location = New System.Drawing.Point(82, 41)
        Me.HoraInicialEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HoraInicialEditor.MaskInput = "{LOC}hh:mm"
        Me.HoraInicialEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.HoraInicialEditor.Name = "HoraInicialUltraDateTimeEditor"
        Me.HoraInicialEditor.Size = New System.Drawing.Size(69, 34)
        Me.HoraInicialEditor.TabIndex = 0
        '
        'HoraFinalGroupBox
        '
        Me.HoraFinalGroupBox.Controls.Add(Me.BotonMinutoFinalMenos)
        Me.HoraFinalGroupBox.Controls.Add(Me.BotonMinutoFinalMas)
        Me.HoraFinalGroupBox.Controls.Add(Me.BotonHoraFinalMenos)
        Me.HoraFinalGroupBox.Controls.Add(Me.BotonHoraFinalMas)
        Me.HoraFinalGroupBox.Controls.Add(Me.HoraFinalEditor)
        Me.HoraFinalGroupBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinalGroupBox.ForeColor = System.Drawing.Color.Black
        Me.HoraFinalGroupBox.Location = New System.Drawing.Point(456, 65)
        Me.HoraFinalGroupBox.Name = "GroupBox1"
        Me.HoraFinalGroupBox.Size = New System.Drawing.Size(236, 96)
        Me.HoraFinalGroupBox.TabIndex = 66
        Me.HoraFinalGroupBox.TabStop = False
        Me.HoraFinalGroupBox.Text = "Hora Final"
        '
        'BotonMinutoFinalMenos
        '
        Me.BotonMinutoFinalMenos.Appearance = Appearance12
        Me.BotonMinutoFinalMenos.BackColor = System.Drawing.Color.Transparent
        Me.BotonMinutoFinalMenos.ConHover = True
        Me.BotonMinutoFinalMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonMinutoFinalMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonMinutoFinalMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonMinutoFinalMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BotonMinutoFinalMenos.Image = Nothing
        Me.BotonMinutoFinalMenos.Location = New System.Drawing.Point(181, 57)
        Me.BotonMinutoFinalMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonMinutoFinalMenos.Name = "ZBotonMinutoFinalMenos"
        Me.BotonMinutoFinalMenos.PressedAppearance = Appearance12
        Me.BotonMinutoFinalMenos.Size = New System.Drawing.Size(51, 37)
        Me.BotonMinutoFinalMenos.TabIndex = 63
        Me.BotonMinutoFinalMenos.Text = Nothing
        Me.BotonMinutoFinalMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonMinutoFinalMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonMinutoFinalMas
        '
        Me.BotonMinutoFinalMas.Appearance = Appearance13
        Me.BotonMinutoFinalMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonMinutoFinalMas.ConHover = True
        Me.BotonMinutoFinalMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonMinutoFinalMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonMinutoFinalMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonMinutoFinalMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonMinutoFinalMas.Image = Nothing
        Me.BotonMinutoFinalMas.Location = New System.Drawing.Point(181, 16)
        Me.BotonMinutoFinalMas.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonMinutoFinalMas.Name = "ZBotonMinutoFinalMas"
        Me.BotonMinutoFinalMas.PressedAppearance = Appearance13
        Me.BotonMinutoFinalMas.Size = New System.Drawing.Size(51, 37)
        Me.BotonMinutoFinalMas.TabIndex = 62
        Me.BotonMinutoFinalMas.Text = Nothing
        Me.BotonMinutoFinalMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonMinutoFinalMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BotonHoraFinalMenos
        '
        Me.BotonHoraFinalMenos.Appearance = Appearance14
        Me.BotonHoraFinalMenos.BackColor = System.Drawing.Color.Transparent
        Me.BotonHoraFinalMenos.ConHover = True
        Me.BotonHoraFinalMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonHoraFinalMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonHoraFinalMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonHoraFinalMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BotonHoraFinalMenos.Image = Nothing
        Me.BotonHoraFinalMenos.Location = New System.Drawing.Point(7, 57)
        Me.BotonHoraFinalMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonHoraFinalMenos.Name = "ZBotonHoraFinalMenos"
        Me.BotonHoraFinalMenos.PressedAppearance = Appearance14
        Me.BotonHoraFinalMenos.Size = New System.Drawing.Size(51, 37)
        Me.BotonHoraFinalMenos.TabIndex = 61
        Me.BotonHoraFinalMenos.Text = Nothing
        Me.BotonHoraFinalMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonHoraFinalMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonHoraFinalMas
        '
        Me.BotonHoraFinalMas.Appearance = Appearance15
        Me.BotonHoraFinalMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonHoraFinalMas.ConHover = True
        Me.BotonHoraFinalMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonHoraFinalMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonHoraFinalMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonHoraFinalMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonHoraFinalMas.Image = Nothing
        Me.BotonHoraFinalMas.Location = New System.Drawing.Point(7, 16)
        Me.BotonHoraFinalMas.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonHoraFinalMas.Name = "ZBotonHoraFinalMas"
        Me.BotonHoraFinalMas.PressedAppearance = Appearance15
        Me.BotonHoraFinalMas.Size = New System.Drawing.Size(51, 37)
        Me.BotonHoraFinalMas.TabIndex = 60
        Me.BotonHoraFinalMas.Text = Nothing
        Me.BotonHoraFinalMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonHoraFinalMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HoraFinalEditor
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.White
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.HoraFinalEditor.Appearance = Appearance16
        Me.HoraFinalEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.HoraFinalEditor.Enabled = False
        Me.HoraFinalEditor.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinalEditor.FormatString = ""
        Me.HoraFinalEditor.Location = New System.Drawing.Point(85, 42)
        Me.HoraFinalEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HoraFinalEditor.MaskInput = "{LOC}hh:mm"
        Me.HoraFinalEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.HoraFinalEditor.Name = "HoraFinalUltraDateTimeEditor"
        Me.HoraFinalEditor.Size = New System.Drawing.Size(69, 34)
        Me.HoraFinalEditor.TabIndex = 0
        '
        'BotonTurnoInicial
        '
        Me.BotonTurnoInicial.BackColor = System.Drawing.Color.Transparent
        Me.BotonTurnoInicial.CausesValidation = False
        Me.BotonTurnoInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTurnoInicial.Location = New System.Drawing.Point(768, 5)
        Me.BotonTurnoInicial.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonTurnoInicial.Name = "ZBotonTurnoInicial"
        Me.BotonTurnoInicial.Size = New System.Drawing.Size(60, 26)
        Me.BotonTurnoInicial.TabIndex = 41
        Me.BotonTurnoInicial.TabStop = False
        Me.BotonTurnoInicial.Text = ". . ."
        Me.BotonTurnoInicial.UseVisualStyleBackColor = False
        '
        'BotonFechaFinal
        '
        Me.BotonFechaFinal.BackColor = System.Drawing.Color.Transparent
        Me.BotonFechaFinal.CausesValidation = False
        Me.BotonFechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFechaFinal.Location = New System.Drawing.Point(508, 39)
        Me.BotonFechaFinal.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonFechaFinal.Name = "ZBotonFechaFinal"
        Me.BotonFechaFinal.Size = New System.Drawing.Size(60, 26)
        Me.BotonFechaFinal.TabIndex = 28
        Me.BotonFechaFinal.TabStop = False
        Me.BotonFechaFinal.Text = ". . ."
        Me.BotonFechaFinal.UseVisualStyleBackColor = False
        '
        'BotonSalonInicial
        '
        Me.BotonSalonInicial.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalonInicial.CausesValidation = False
        Me.BotonSalonInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalonInicial.Location = New System.Drawing.Point(186, 4)
        Me.BotonSalonInicial.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonSalonInicial.Name = "ZBotonSalonInicial"
        Me.BotonSalonInicial.Size = New System.Drawing.Size(60, 26)
        Me.BotonSalonInicial.TabIndex = 35
        Me.BotonSalonInicial.TabStop = False
        Me.BotonSalonInicial.Text = ". . ."
        Me.BotonSalonInicial.UseVisualStyleBackColor = False
        '
        'BotonTurnoFinal
        '
        Me.BotonTurnoFinal.BackColor = System.Drawing.Color.Transparent
        Me.BotonTurnoFinal.CausesValidation = False
        Me.BotonTurnoFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTurnoFinal.Location = New System.Drawing.Point(768, 39)
        Me.BotonTurnoFinal.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonTurnoFinal.Name = "ZBotonTurnoFinal"
        Me.BotonTurnoFinal.Size = New System.Drawing.Size(60, 26)
        Me.BotonTurnoFinal.TabIndex = 40
        Me.BotonTurnoFinal.TabStop = False
        Me.BotonTurnoFinal.Text = ". . ."
        Me.BotonTurnoFinal.UseVisualStyleBackColor = False
        '
        'BotonSalonFinal
        '
        Me.BotonSalonFinal.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalonFinal.CausesValidation = False
        Me.BotonSalonFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalonFinal.Location = New System.Drawing.Point(186, 38)
        Me.BotonSalonFinal.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonSalonFinal.Name = "ZBotonSalonFinal"
        Me.BotonSalonFinal.Size = New System.Drawing.Size(60, 26)
        Me.BotonSalonFinal.TabIndex = 34
        Me.BotonSalonFinal.TabStop = False
        Me.BotonSalonFinal.Text = ". . ."
        Me.BotonSalonFinal.UseVisualStyleBackColor = False
        '
        'BotonFechaInicial
        '
        Me.BotonFechaInicial.BackColor = System.Drawing.Color.Transparent
        Me.BotonFechaInicial.CausesValidation = False
        Me.BotonFechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFechaInicial.Location = New System.Drawing.Point(508, 5)
        Me.BotonFechaInicial.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonFechaInicial.Name = "ZBotonFechaInicial"
        Me.BotonFechaInicial.Size = New System.Drawing.Size(60, 26)
        Me.BotonFechaInicial.TabIndex = 29
        Me.BotonFechaInicial.TabStop = False
        Me.BotonFechaInicial.Text = ". . ."
        Me.BotonFechaInicial.UseVisualStyleBackColor = False
        '
        'BotonSalir
        '
        Me.BotonSalir.Appearance = Appearance17
        Me.BotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalir.ConHover = True
        Me.BotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSalir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonSalir.Image = Nothing
        Me.BotonSalir.Location = New System.Drawing.Point(860, 23)
        Me.BotonSalir.Name = "ZBotonSalir"
        Me.BotonSalir.PressedAppearance = Appearance17
        Me.BotonSalir.Size = New System.Drawing.Size(137, 41)
        Me.BotonSalir.TabIndex = 46
        Me.BotonSalir.Text = "Salir"
        Me.BotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonBuscar
        '
        Me.BotonBuscar.Appearance = Appearance18
        Me.BotonBuscar.BackColor = System.Drawing.Color.Transparent
        Me.BotonBuscar.ConHover = True
        Me.BotonBuscar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonBuscar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonBuscar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBuscar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonBuscar.Image = Nothing
        Me.BotonBuscar.Location = New System.Drawing.Point(860, 81)
        Me.BotonBuscar.Name = "ZBotonBuscar"
        Me.BotonBuscar.PressedAppearance = Appearance18
        Me.BotonBuscar.Size = New System.Drawing.Size(137, 41)
        Me.BotonBuscar.TabIndex = 47
        Me.BotonBuscar.Text = "Buscar"
        Me.BotonBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonBuscar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CalcManager
        '
        Me.CalcManager.ContainingControl = Me
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.BotonBorrarReserva)
        Me.MainPanel.Controls.Add(Me.BotonEditarReserva)
        Me.MainPanel.Controls.Add(Me.BotonPaginaMas)
        Me.MainPanel.Controls.Add(Me.BotonLineaMas)
        Me.MainPanel.Controls.Add(Me.BotonLineaMenos)
        Me.MainPanel.Controls.Add(Me.BotonPaginaMenos)
        Me.MainPanel.Controls.Add(Me.ReservasGrid)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 168)
        Me.MainPanel.Name = "Panel2"
        Me.MainPanel.Size = New System.Drawing.Size(1010, 527)
        Me.MainPanel.TabIndex = 46
        '
        'BotonBorrarReserva
        '
        Me.BotonBorrarReserva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonBorrarReserva.BackColor = System.Drawing.Color.Transparent
        Me.BotonBorrarReserva.CausesValidation = False
        Me.BotonBorrarReserva.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBorrarReserva.Location = New System.Drawing.Point(955, 282)
        Me.BotonBorrarReserva.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonBorrarReserva.Name = "TellaNoBotonBorrarReserva"
        Me.BotonBorrarReserva.Size = New System.Drawing.Size(49, 43)
        Me.BotonBorrarReserva.TabIndex = 51
        Me.BotonBorrarReserva.TabStop = False
        Me.BotonBorrarReserva.Text = "Borrar"
        Me.BotonBorrarReserva.UseVisualStyleBackColor = False
        '
        'BotonEditarReserva
        '
        Me.BotonEditarReserva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonEditarReserva.BackColor = System.Drawing.Color.Transparent
        Me.BotonEditarReserva.CausesValidation = False
        Me.BotonEditarReserva.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonEditarReserva.Location = New System.Drawing.Point(955, 212)
        Me.BotonEditarReserva.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonEditarReserva.Name = "TellaNoBotonEditarReserva"
        Me.BotonEditarReserva.Size = New System.Drawing.Size(49, 45)
        Me.BotonEditarReserva.TabIndex = 50
        Me.BotonEditarReserva.TabStop = False
        Me.BotonEditarReserva.Text = "Editar"
        Me.BotonEditarReserva.UseVisualStyleBackColor = False
        '
        'BotonPaginaMas
        '
        Me.BotonPaginaMas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonPaginaMas.Appearance = Appearance19
        Me.BotonPaginaMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaMas.ConHover = True
        Me.BotonPaginaMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPaginaMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonPaginaMas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPaginaMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.BotonPaginaMas.Image = Nothing
        Me.BotonPaginaMas.Location = New System.Drawing.Point(955, 468)
        Me.BotonPaginaMas.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonPaginaMas.Name = "ZBotonPaginaMas"
        Me.BotonPaginaMas.PressedAppearance = Appearance19
        Me.BotonPaginaMas.Size = New System.Drawing.Size(49, 43)
        Me.BotonPaginaMas.TabIndex = 49
        Me.BotonPaginaMas.Text = Nothing
        Me.BotonPaginaMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPaginaMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BotonLineaMas
        '
        Me.BotonLineaMas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonLineaMas.Appearance = Appearance20
        Me.BotonLineaMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonLineaMas.ConHover = True
        Me.BotonLineaMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonLineaMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonLineaMas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonLineaMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BotonLineaMas.Image = Nothing
        Me.BotonLineaMas.Location = New System.Drawing.Point(955, 406)
        Me.BotonLineaMas.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonLineaMas.Name = "ZBotonLineaMas"
        Me.BotonLineaMas.PressedAppearance = Appearance20
        Me.BotonLineaMas.Size = New System.Drawing.Size(49, 43)
        Me.BotonLineaMas.TabIndex = 48
        Me.BotonLineaMas.Text = Nothing
        Me.BotonLineaMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonLineaMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonLineaMenos
        '
        Me.BotonLineaMenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonLineaMenos.Appearance = Appearance21
        Me.BotonLineaMenos.BackColor = System.Drawing.Color.Transparent
        Me.BotonLineaMenos.ConHover = True
        Me.BotonLineaMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonLineaMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonLineaMenos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonLineaMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonLineaMenos.Image = Nothing
        Me.BotonLineaMenos.Location = New System.Drawing.Point(955, 95)
        Me.BotonLineaMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonLineaMenos.Name = "ZBotonLineaMenos"
        Me.BotonLineaMenos.PressedAppearance = Appearance21
        Me.BotonLineaMenos.Size = New System.Drawing.Size(49, 43)
        Me.BotonLineaMenos.TabIndex = 47
        Me.BotonLineaMenos.Text = Nothing
        Me.BotonLineaMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonLineaMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BotonPaginaMenos
        '
        Me.BotonPaginaMenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonPaginaMenos.Appearance = Appearance22
        Me.BotonPaginaMenos.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaMenos.ConHover = True
        Me.BotonPaginaMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPaginaMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BotonPaginaMenos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPaginaMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.BotonPaginaMenos.Image = Nothing
        Me.BotonPaginaMenos.Location = New System.Drawing.Point(955, 27)
        Me.BotonPaginaMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonPaginaMenos.Name = "ZBotonPaginaMenos"
        Me.BotonPaginaMenos.PressedAppearance = Appearance22
        Me.BotonPaginaMenos.Size = New System.Drawing.Size(49, 43)
        Me.BotonPaginaMenos.TabIndex = 46
        Me.BotonPaginaMenos.Text = Nothing
        Me.BotonPaginaMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPaginaMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'ReservasGrid
        '
        Me.ReservasGrid.ArribaAbajo = False
        Me.ReservasGrid.AsignarLayoutEdicion = False
        Me.ReservasGrid.AsignarLayoutLectura = False
        Me.ReservasGrid.BloquearEdicion = False
        Me.ReservasGrid.CalcManager = Me.CalcManager
        Me.ReservasGrid.DataSource = Me.ReservasBindingSource
        Me.ReservasGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.AutoEdit = False
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(61, 0)
        UltraGridColumn1.Width = 46
        UltraGridColumn2.AutoEdit = False
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn2.Header.Caption = "T."
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(26, 0)
        UltraGridColumn2.Width = 44
        UltraGridColumn3.AutoEdit = False
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn3.Header.Caption = "Día"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(75, 0)
        UltraGridColumn3.Width = 59
        UltraGridColumn4.AutoEdit = False
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(157, 0)
        UltraGridColumn4.Width = 137
        UltraGridColumn5.AutoEdit = False
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn5.Header.Caption = "Teléfono 1"
        UltraGridColumn5.Header.VisiblePosition = 8
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(92, 0)
        UltraGridColumn5.Width = 121
        UltraGridColumn6.AutoEdit = False
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn6.Header.Caption = "Teléfono 2"
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 0)
        UltraGridColumn6.Width = 100
        UltraGridColumn7.AutoEdit = False
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn7.Header.Caption = "Pax"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(32, 0)
        UltraGridColumn7.Width = 47
        UltraGridColumn8.AutoEdit = False
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn8.Header.Caption = "Salón"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(42, 0)
        UltraGridColumn8.Width = 47
        UltraGridColumn9.AutoEdit = False
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(196, 0)
        UltraGridColumn9.Width = 152
        UltraGridColumn10.AutoEdit = False
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(120, 0)
        UltraGridColumn10.Width = 127
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn12.AutoEdit = False
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn12.DataType = GetType(Date)
        UltraGridColumn12.Format = "t"
        UltraGridColumn12.Formula = "[DiaYHora]"
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(50, 0)
        UltraGridColumn12.Width = 67
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14})
        Me.ReservasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ReservasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ReservasGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ReservasGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservasGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReservasGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ReservasGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ReservasGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.ReservasGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ReservasGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ReservasGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ReservasGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservasGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.ReservasGrid.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.ReservasGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservasGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ReservasGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ReservasGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservasGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservasGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservasGrid.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservasGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ReservasGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Me.ReservasGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.ReservasGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ReservasGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControlOnLastCell
        Me.ReservasGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ReservasGrid.Dock = System.Windows.Forms.DockStyle.Left
        Me.ReservasGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservasGrid.Location = New System.Drawing.Point(0, 0)
        Me.ReservasGrid.Name = "Reservas_CabeceraUltraGrid"
        Me.ReservasGrid.Size = New System.Drawing.Size(951, 525)
        Me.ReservasGrid.TabIndex = 45
        '
        'ReservasBindingSource
        '
        Me.ReservasBindingSource.DataMember = "Reservas_CabeceraConsulta"
        Me.ReservasBindingSource.DataSource = Me.DsReservas
        '
        'DsReservas
        '
        Me.DsReservas.DataSetName = "DsReservas"
        Me.DsReservas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpcionesToolStrip
        '
        Me.OpcionesToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.OpcionesToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpcionesToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OpcionesToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OpcionesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListadoReservasButton, Me.ProductosReservadosButton, Me.SpacerLabel, Me.Separator, Me.BorrarReservasButton})
        Me.OpcionesToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.OpcionesToolStrip.Name = "ToolStripOpciones"
        Me.OpcionesToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.OpcionesToolStrip.Size = New System.Drawing.Size(1010, 27)
        Me.OpcionesToolStrip.TabIndex = 107
        Me.OpcionesToolStrip.Text = "ToolStrip1"
        '
        'ListadoReservasButton
        '
        Me.ListadoReservasButton.Image = My.Resources.Resources.flag_gb_small
        Me.ListadoReservasButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ListadoReservasButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ListadoReservasButton.Name = "ToolStripButtonListadoReservas"
        Me.ListadoReservasButton.Size = New System.Drawing.Size(110, 24)
        Me.ListadoReservasButton.Text = "Listado Reservas"
        '
        'ProductosReservadosButton
        '
        Me.ProductosReservadosButton.Image = My.Resources.Resources.flag_fr_small
        Me.ProductosReservadosButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ProductosReservadosButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ProductosReservadosButton.Name = "ToolStripButtonProductosReservados"
        Me.ProductosReservadosButton.Size = New System.Drawing.Size(143, 24)
        Me.ProductosReservadosButton.Text = "Productos Reservados"
        '
        'SpacerLabel
        '
        Me.SpacerLabel.Name = "ToolStripLabel1"
        Me.SpacerLabel.Size = New System.Drawing.Size(46, 24)
        Me.SpacerLabel.Text = "             "
        '
        'Separator
        '
        Me.Separator.Name = "ToolStripSeparator1"
        Me.Separator.Size = New System.Drawing.Size(6, 27)
        '
        'BorrarReservasButton
        '
        Me.BorrarReservasButton.Image = My.Resources.Resources.CUP_2_ventanas
        Me.BorrarReservasButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BorrarReservasButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BorrarReservasButton.Name = "ToolStripButtonBorrarReservas"
        Me.BorrarReservasButton.Size = New System.Drawing.Size(107, 24)
        Me.BorrarReservasButton.Text = "Borrar Reservas"
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.OpcionesToolStrip)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 695)
        Me.BottomPanel.Name = "Panel4"
        Me.BottomPanel.Size = New System.Drawing.Size(1010, 27)
        Me.BottomPanel.TabIndex = 108
        '
        'ReservasConsultaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 722)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1016, 736)
        Me.Name = "FormTPVReservasConsulta"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTAR RESERVAS"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FechaInicialDateTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaFinalDateTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        Me.FiltrosPanel.ResumeLayout(False)
        Me.FiltrosPanel.PerformLayout()
        Me.HoraInicialGroupBox.ResumeLayout(False)
        Me.HoraInicialGroupBox.PerformLayout()
        CType(Me.HoraInicialEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HoraFinalGroupBox.ResumeLayout(False)
        Me.HoraFinalGroupBox.PerformLayout()
        CType(Me.HoraFinalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.ReservasGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpcionesToolStrip.ResumeLayout(False)
        Me.OpcionesToolStrip.PerformLayout()
        Me.BottomPanel.ResumeLayout(False)
        Me.BottomPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FechaInicialDateTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents FechaFinalDateTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BotonFechaFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonFechaInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonSalonInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonSalonFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SalonInicialLabel As System.Windows.Forms.Label
    Friend WithEvents SalonInicialMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents SalonFinalMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents TurnoFinalMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents TurnoInicialMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents BotonTurnoInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTurnoFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TurnoInicialLabel As System.Windows.Forms.Label
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents DsReservas As CapaDatos.DsReservas
    Friend WithEvents ReservasGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CalcManager As Infragistics.Win.UltraWinCalcManager.UltraCalcManager
    Friend WithEvents BotonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonBuscar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReservasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents BotonPaginaMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonLineaMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonLineaMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonPaginaMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonBorrarReserva As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonEditarReserva As CapaUtil.TellaNoBotonClick
    Friend WithEvents HoraFinalGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BotonMinutoFinalMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonMinutoFinalMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonHoraFinalMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonHoraFinalMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HoraFinalEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents HoraInicialGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BotonMinutoInicialMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonMinutoInicialMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonHoraMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonHoraInicialMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HoraInicialEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents FiltrosPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents OpcionesToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ListadoReservasButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProductosReservadosButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpacerLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BorrarReservasButton As System.Windows.Forms.ToolStripButton
End Class
