<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormParametrosSeleccionPlanningReservas
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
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
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBoxEditarHora = New System.Windows.Forms.GroupBox()
        Me.ZBotonMinutoMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonMinutoMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonHoraMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonHoraMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.HoraInicialUltraDateTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ZBotonMinutoFinalMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonMinutoFinalMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonHoraFinalMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonHoraFinalMas = New CapaUtil.TellaNoBotonSinFoco()
        Me.HoraFinalUltraDateTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TellaNoBotonEscogerFecha = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoEditorTextoSalonDesc = New CapaUtil.TellaNoEditorTexto()
        Me.TellaNoEditorTextoSalon = New CapaUtil.TellaNoEditorTexto()
        Me.TellaNoBotonEscogerSalon = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonEscogerTurno = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.TellaNoEditorTextoTurno = New CapaUtil.TellaNoEditorTexto()
        Me.TellaNoBotonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.TellaNoBotonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBoxEditarHora.SuspendLayout()
        CType(Me.HoraInicialUltraDateTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HoraFinalUltraDateTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TellaNoEditorTextoSalonDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoEditorTextoSalon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoEditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoEditorTextoTurno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TellaNoBotonAceptar)
        Me.PanelPie.Controls.Add(Me.TellaNoBotonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 242)
        Me.PanelPie.Size = New System.Drawing.Size(506, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(506, 311)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 60)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 19)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Fecha"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(270, 60)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 19)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Turno"
        '
        'GroupBoxEditarHora
        '
        Me.GroupBoxEditarHora.Controls.Add(Me.ZBotonMinutoMenos)
        Me.GroupBoxEditarHora.Controls.Add(Me.ZBotonMinutoMas)
        Me.GroupBoxEditarHora.Controls.Add(Me.ZBotonHoraMenos)
        Me.GroupBoxEditarHora.Controls.Add(Me.ZBotonHoraMas)
        Me.GroupBoxEditarHora.Controls.Add(Me.HoraInicialUltraDateTimeEditor)
        Me.GroupBoxEditarHora.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxEditarHora.Location = New System.Drawing.Point(9, 103)
        Me.GroupBoxEditarHora.Name = "GroupBoxEditarHora"
        Me.GroupBoxEditarHora.Size = New System.Drawing.Size(236, 119)
        Me.GroupBoxEditarHora.TabIndex = 62
        Me.GroupBoxEditarHora.TabStop = False
        Me.GroupBoxEditarHora.Text = "Hora Inicial"
        '
        'ZBotonMinutoMenos
        '
        Me.ZBotonMinutoMenos.Appearance = Appearance1
        Me.ZBotonMinutoMenos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonMinutoMenos.ConHover = True
        Me.ZBotonMinutoMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonMinutoMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonMinutoMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMinutoMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.ZBotonMinutoMenos.Image = Nothing
        Me.ZBotonMinutoMenos.Location = New System.Drawing.Point(180, 70)
        Me.ZBotonMinutoMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMinutoMenos.Name = "ZBotonMinutoMenos"
        Me.ZBotonMinutoMenos.PressedAppearance = Appearance1
        Me.ZBotonMinutoMenos.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonMinutoMenos.TabIndex = 63
        Me.ZBotonMinutoMenos.Text = Nothing
        Me.ZBotonMinutoMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonMinutoMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonMinutoMas
        '
        Me.ZBotonMinutoMas.Appearance = Appearance2
        Me.ZBotonMinutoMas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonMinutoMas.ConHover = True
        Me.ZBotonMinutoMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonMinutoMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonMinutoMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMinutoMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.ZBotonMinutoMas.Image = Nothing
        Me.ZBotonMinutoMas.Location = New System.Drawing.Point(180, 26)
        Me.ZBotonMinutoMas.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMinutoMas.Name = "ZBotonMinutoMas"
        Me.ZBotonMinutoMas.PressedAppearance = Appearance2
        Me.ZBotonMinutoMas.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonMinutoMas.TabIndex = 62
        Me.ZBotonMinutoMas.Text = Nothing
        Me.ZBotonMinutoMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonMinutoMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonHoraMenos
        '
        Me.ZBotonHoraMenos.Appearance = Appearance3
        Me.ZBotonHoraMenos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonHoraMenos.ConHover = True
        Me.ZBotonHoraMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonHoraMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonHoraMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonHoraMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.ZBotonHoraMenos.Image = Nothing
        Me.ZBotonHoraMenos.Location = New System.Drawing.Point(6, 70)
        Me.ZBotonHoraMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonHoraMenos.Name = "ZBotonHoraMenos"
        Me.ZBotonHoraMenos.PressedAppearance = Appearance3
        Me.ZBotonHoraMenos.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonHoraMenos.TabIndex = 61
        Me.ZBotonHoraMenos.Text = Nothing
        Me.ZBotonHoraMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonHoraMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonHoraMas
        '
        Me.ZBotonHoraMas.Appearance = Appearance4
        Me.ZBotonHoraMas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonHoraMas.ConHover = True
        Me.ZBotonHoraMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonHoraMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonHoraMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonHoraMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.ZBotonHoraMas.Image = Nothing
        Me.ZBotonHoraMas.Location = New System.Drawing.Point(6, 26)
        Me.ZBotonHoraMas.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonHoraMas.Name = "ZBotonHoraMas"
        Me.ZBotonHoraMas.PressedAppearance = Appearance4
        Me.ZBotonHoraMas.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonHoraMas.TabIndex = 60
        Me.ZBotonHoraMas.Text = Nothing
        Me.ZBotonHoraMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonHoraMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HoraInicialUltraDateTimeEditor
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.HoraInicialUltraDateTimeEditor.Appearance = Appearance5
        Me.HoraInicialUltraDateTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.HoraInicialUltraDateTimeEditor.Enabled = False
        Me.HoraInicialUltraDateTimeEditor.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicialUltraDateTimeEditor.FormatString = ""
        Me.HoraInicialUltraDateTimeEditor.Location = New System.Drawing.Point(84, 52)
        Me.HoraInicialUltraDateTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HoraInicialUltraDateTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.HoraInicialUltraDateTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.HoraInicialUltraDateTimeEditor.Name = "HoraInicialUltraDateTimeEditor"
        Me.HoraInicialUltraDateTimeEditor.Size = New System.Drawing.Size(69, 34)
        Me.HoraInicialUltraDateTimeEditor.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ZBotonMinutoFinalMenos)
        Me.GroupBox1.Controls.Add(Me.ZBotonMinutoFinalMas)
        Me.GroupBox1.Controls.Add(Me.ZBotonHoraFinalMenos)
        Me.GroupBox1.Controls.Add(Me.ZBotonHoraFinalMas)
        Me.GroupBox1.Controls.Add(Me.HoraFinalUltraDateTimeEditor)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(251, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 118)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hora Final"
        '
        'ZBotonMinutoFinalMenos
        '
        Me.ZBotonMinutoFinalMenos.Appearance = Appearance6
        Me.ZBotonMinutoFinalMenos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonMinutoFinalMenos.ConHover = True
        Me.ZBotonMinutoFinalMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonMinutoFinalMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonMinutoFinalMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMinutoFinalMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.ZBotonMinutoFinalMenos.Image = Nothing
        Me.ZBotonMinutoFinalMenos.Location = New System.Drawing.Point(181, 69)
        Me.ZBotonMinutoFinalMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMinutoFinalMenos.Name = "ZBotonMinutoFinalMenos"
        Me.ZBotonMinutoFinalMenos.PressedAppearance = Appearance6
        Me.ZBotonMinutoFinalMenos.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonMinutoFinalMenos.TabIndex = 63
        Me.ZBotonMinutoFinalMenos.Text = Nothing
        Me.ZBotonMinutoFinalMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonMinutoFinalMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonMinutoFinalMas
        '
        Me.ZBotonMinutoFinalMas.Appearance = Appearance7
        Me.ZBotonMinutoFinalMas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonMinutoFinalMas.ConHover = True
        Me.ZBotonMinutoFinalMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonMinutoFinalMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonMinutoFinalMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMinutoFinalMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.ZBotonMinutoFinalMas.Image = Nothing
        Me.ZBotonMinutoFinalMas.Location = New System.Drawing.Point(181, 25)
        Me.ZBotonMinutoFinalMas.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMinutoFinalMas.Name = "ZBotonMinutoFinalMas"
        Me.ZBotonMinutoFinalMas.PressedAppearance = Appearance7
        Me.ZBotonMinutoFinalMas.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonMinutoFinalMas.TabIndex = 62
        Me.ZBotonMinutoFinalMas.Text = Nothing
        Me.ZBotonMinutoFinalMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonMinutoFinalMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonHoraFinalMenos
        '
        Me.ZBotonHoraFinalMenos.Appearance = Appearance8
        Me.ZBotonHoraFinalMenos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonHoraFinalMenos.ConHover = True
        Me.ZBotonHoraFinalMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonHoraFinalMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonHoraFinalMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonHoraFinalMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.ZBotonHoraFinalMenos.Image = Nothing
        Me.ZBotonHoraFinalMenos.Location = New System.Drawing.Point(7, 69)
        Me.ZBotonHoraFinalMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonHoraFinalMenos.Name = "ZBotonHoraFinalMenos"
        Me.ZBotonHoraFinalMenos.PressedAppearance = Appearance8
        Me.ZBotonHoraFinalMenos.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonHoraFinalMenos.TabIndex = 61
        Me.ZBotonHoraFinalMenos.Text = Nothing
        Me.ZBotonHoraFinalMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonHoraFinalMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonHoraFinalMas
        '
        Me.ZBotonHoraFinalMas.Appearance = Appearance9
        Me.ZBotonHoraFinalMas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonHoraFinalMas.ConHover = True
        Me.ZBotonHoraFinalMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonHoraFinalMas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZBotonHoraFinalMas.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonHoraFinalMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.ZBotonHoraFinalMas.Image = Nothing
        Me.ZBotonHoraFinalMas.Location = New System.Drawing.Point(7, 25)
        Me.ZBotonHoraFinalMas.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonHoraFinalMas.Name = "ZBotonHoraFinalMas"
        Me.ZBotonHoraFinalMas.PressedAppearance = Appearance9
        Me.ZBotonHoraFinalMas.Size = New System.Drawing.Size(51, 37)
        Me.ZBotonHoraFinalMas.TabIndex = 60
        Me.ZBotonHoraFinalMas.Text = Nothing
        Me.ZBotonHoraFinalMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonHoraFinalMas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HoraFinalUltraDateTimeEditor
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.HoraFinalUltraDateTimeEditor.Appearance = Appearance10
        Me.HoraFinalUltraDateTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.HoraFinalUltraDateTimeEditor.Enabled = False
        Me.HoraFinalUltraDateTimeEditor.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinalUltraDateTimeEditor.FormatString = ""
        Me.HoraFinalUltraDateTimeEditor.Location = New System.Drawing.Point(85, 51)
        Me.HoraFinalUltraDateTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HoraFinalUltraDateTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.HoraFinalUltraDateTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.HoraFinalUltraDateTimeEditor.Name = "HoraFinalUltraDateTimeEditor"
        Me.HoraFinalUltraDateTimeEditor.Size = New System.Drawing.Size(69, 34)
        Me.HoraFinalUltraDateTimeEditor.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 19)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Salón"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(506, 311)
        Me.Panel1.TabIndex = 70
        '
        'TellaNoBotonEscogerFecha
        '
        Me.TellaNoBotonEscogerFecha.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonEscogerFecha.CausesValidation = False
        Me.TellaNoBotonEscogerFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonEscogerFecha.Location = New System.Drawing.Point(188, 56)
        Me.TellaNoBotonEscogerFecha.Margin = New System.Windows.Forms.Padding(4)
        Me.TellaNoBotonEscogerFecha.Name = "TellaNoBotonEscogerFecha"
        Me.TellaNoBotonEscogerFecha.Size = New System.Drawing.Size(61, 27)
        Me.TellaNoBotonEscogerFecha.TabIndex = 0
        Me.TellaNoBotonEscogerFecha.TabStop = False
        Me.TellaNoBotonEscogerFecha.Text = ". . ."
        Me.TellaNoBotonEscogerFecha.UseVisualStyleBackColor = False
        '
        'TellaNoEditorTextoSalonDesc
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Center
        Me.TellaNoEditorTextoSalonDesc.Appearance = Appearance11
        Me.TellaNoEditorTextoSalonDesc.Enabled = False
        Me.TellaNoEditorTextoSalonDesc.Location = New System.Drawing.Point(232, 13)
        Me.TellaNoEditorTextoSalonDesc.Name = "TellaNoEditorTextoSalonDesc"
        Me.TellaNoEditorTextoSalonDesc.Size = New System.Drawing.Size(204, 27)
        Me.TellaNoEditorTextoSalonDesc.TabIndex = 68
        '
        'TellaNoEditorTextoSalon
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Appearance12.ForeColor = System.Drawing.Color.Black
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Center
        Me.TellaNoEditorTextoSalon.Appearance = Appearance12
        Me.TellaNoEditorTextoSalon.Enabled = False
        Me.TellaNoEditorTextoSalon.Location = New System.Drawing.Point(128, 13)
        Me.TellaNoEditorTextoSalon.Name = "TellaNoEditorTextoSalon"
        Me.TellaNoEditorTextoSalon.Size = New System.Drawing.Size(30, 27)
        Me.TellaNoEditorTextoSalon.TabIndex = 67
        Me.TellaNoEditorTextoSalon.Text = "0"
        '
        'TellaNoBotonEscogerSalon
        '
        Me.TellaNoBotonEscogerSalon.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonEscogerSalon.CausesValidation = False
        Me.TellaNoBotonEscogerSalon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonEscogerSalon.Location = New System.Drawing.Point(165, 13)
        Me.TellaNoBotonEscogerSalon.Margin = New System.Windows.Forms.Padding(4)
        Me.TellaNoBotonEscogerSalon.Name = "TellaNoBotonEscogerSalon"
        Me.TellaNoBotonEscogerSalon.Size = New System.Drawing.Size(61, 27)
        Me.TellaNoBotonEscogerSalon.TabIndex = 65
        Me.TellaNoBotonEscogerSalon.TabStop = False
        Me.TellaNoBotonEscogerSalon.Text = ". . ."
        Me.TellaNoBotonEscogerSalon.UseVisualStyleBackColor = False
        '
        'TellaNoBotonEscogerTurno
        '
        Me.TellaNoBotonEscogerTurno.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonEscogerTurno.CausesValidation = False
        Me.TellaNoBotonEscogerTurno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonEscogerTurno.Location = New System.Drawing.Point(418, 56)
        Me.TellaNoBotonEscogerTurno.Margin = New System.Windows.Forms.Padding(4)
        Me.TellaNoBotonEscogerTurno.Name = "TellaNoBotonEscogerTurno"
        Me.TellaNoBotonEscogerTurno.Size = New System.Drawing.Size(61, 27)
        Me.TellaNoBotonEscogerTurno.TabIndex = 11
        Me.TellaNoBotonEscogerTurno.TabStop = False
        Me.TellaNoBotonEscogerTurno.Text = ". . ."
        Me.TellaNoBotonEscogerTurno.UseVisualStyleBackColor = False
        '
        'TellaNoEditorFecha
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.TellaNoEditorFecha.Appearance = Appearance13
        Me.TellaNoEditorFecha.DataFilter = ZFiltroGridFecha1
        Me.TellaNoEditorFecha.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.TellaNoEditorFecha.Enabled = False
        Me.TellaNoEditorFecha.Location = New System.Drawing.Point(87, 56)
        Me.TellaNoEditorFecha.Name = "TellaNoEditorFecha"
        Me.TellaNoEditorFecha.Size = New System.Drawing.Size(94, 27)
        Me.TellaNoEditorFecha.TabIndex = 14
        '
        'TellaNoEditorTextoTurno
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Appearance14.ForeColor = System.Drawing.Color.Black
        Appearance14.ForeColorDisabled = System.Drawing.Color.Black
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Center
        Me.TellaNoEditorTextoTurno.Appearance = Appearance14
        Me.TellaNoEditorTextoTurno.Enabled = False
        Me.TellaNoEditorTextoTurno.Location = New System.Drawing.Point(338, 56)
        Me.TellaNoEditorTextoTurno.Name = "TellaNoEditorTextoTurno"
        Me.TellaNoEditorTextoTurno.Size = New System.Drawing.Size(73, 27)
        Me.TellaNoEditorTextoTurno.TabIndex = 17
        Me.TellaNoEditorTextoTurno.Text = "TODOS"
        '
        'TellaNoBotonAceptar
        '
        Me.TellaNoBotonAceptar.Appearance = Appearance15
        Me.TellaNoBotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonAceptar.ConHover = True
        Me.TellaNoBotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.TellaNoBotonAceptar.Image = Nothing
        Me.TellaNoBotonAceptar.Location = New System.Drawing.Point(312, 13)
        Me.TellaNoBotonAceptar.Margin = New System.Windows.Forms.Padding(4)
        Me.TellaNoBotonAceptar.Name = "TellaNoBotonAceptar"
        Me.TellaNoBotonAceptar.PressedAppearance = Appearance15
        Me.TellaNoBotonAceptar.Size = New System.Drawing.Size(117, 41)
        Me.TellaNoBotonAceptar.TabIndex = 2
        Me.TellaNoBotonAceptar.Text = "Aceptar"
        Me.TellaNoBotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'TellaNoBotonSalir
        '
        Me.TellaNoBotonSalir.Appearance = Appearance16
        Me.TellaNoBotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSalir.ConHover = True
        Me.TellaNoBotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.TellaNoBotonSalir.Image = Nothing
        Me.TellaNoBotonSalir.Location = New System.Drawing.Point(63, 13)
        Me.TellaNoBotonSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.TellaNoBotonSalir.Name = "TellaNoBotonSalir"
        Me.TellaNoBotonSalir.PressedAppearance = Appearance16
        Me.TellaNoBotonSalir.Size = New System.Drawing.Size(117, 41)
        Me.TellaNoBotonSalir.TabIndex = 3
        Me.TellaNoBotonSalir.Text = "Salir"
        Me.TellaNoBotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TellaNoEditorTextoTurno)
        Me.Panel2.Controls.Add(Me.TellaNoBotonEscogerFecha)
        Me.Panel2.Controls.Add(Me.TellaNoEditorFecha)
        Me.Panel2.Controls.Add(Me.TellaNoEditorTextoSalonDesc)
        Me.Panel2.Controls.Add(Me.GroupBoxEditarHora)
        Me.Panel2.Controls.Add(Me.TellaNoEditorTextoSalon)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.TellaNoBotonEscogerSalon)
        Me.Panel2.Controls.Add(Me.TellaNoBotonEscogerTurno)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(493, 229)
        Me.Panel2.TabIndex = 69
        '
        'FormParametrosSeleccionPlanningReservas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 311)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormParametrosSeleccionPlanningReservas"
        Me.ShowInTaskbar = False
        Me.Text = "PARÁMETROS DE PLANNING "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBoxEditarHora.ResumeLayout(False)
        Me.GroupBoxEditarHora.PerformLayout()
        CType(Me.HoraInicialUltraDateTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HoraFinalUltraDateTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.TellaNoEditorTextoSalonDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoEditorTextoSalon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoEditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoEditorTextoTurno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TellaNoBotonEscogerFecha As CapaUtil.TellaNoBotonClick
    Friend WithEvents TellaNoBotonAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TellaNoBotonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TellaNoBotonEscogerTurno As CapaUtil.TellaNoBotonClick
    Friend WithEvents TellaNoEditorFecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents TellaNoEditorTextoTurno As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBoxEditarHora As GroupBox
    Friend WithEvents ZBotonMinutoMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonMinutoMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonHoraMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonHoraMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HoraInicialUltraDateTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ZBotonMinutoFinalMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonMinutoFinalMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonHoraFinalMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonHoraFinalMas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HoraFinalUltraDateTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents TellaNoEditorTextoSalon As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As Label
    Friend WithEvents TellaNoBotonEscogerSalon As CapaUtil.TellaNoBotonClick
    Friend WithEvents TellaNoEditorTextoSalonDesc As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
End Class
