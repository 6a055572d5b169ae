<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SyncConsoleForm2
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PanelConsola = New System.Windows.Forms.Panel()
        Me.PanelEnvioForzado = New System.Windows.Forms.Panel()
        Me.GroupBoxEnvioEntreFechas = New System.Windows.Forms.GroupBox()
        Me.EnvioFechaFinal = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TellaNoLabelFormatFechaFinal = New CapaUtil.TellaNoLabelFormat()
        Me.TellaNoLabelFormatFechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.EnvioFechaIni = New CapaUtil.TellaNoBotonClick()
        Me.BtnEnvioEntreFechasCerrar = New CapaRecursos.BotonNaranja()
        Me.LabelFechaInicialEnvio = New System.Windows.Forms.Label()
        Me._btnEnvioGenerar = New CapaRecursos.BotonNaranja()
        Me.TapaEnvioEntreFechas = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.PanelMensajes = New System.Windows.Forms.Panel()
        Me.TapaMensajesConexionLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.MensajesGroupbox = New System.Windows.Forms.GroupBox()
        Me.BotonNaranjaBorrarLog = New CapaRecursos.BotonNaranja()
        Me.ListBoxRapport = New System.Windows.Forms.ListBox()
        Me.BtnBorrarLog = New CapaRecursos.BotonNaranja()
        Me.PanelColaEnvios = New System.Windows.Forms.Panel()
        Me.GroupBoxColaEnvios = New System.Windows.Forms.GroupBox()
        Me.SincronizarBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.BtnColaEnviosCerrar = New CapaRecursos.BotonNaranja()
        Me.ListViewEnvios = New System.Windows.Forms.ListView()
        Me.ColumnId = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Fecha = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnVersion = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Terminal = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Empresa = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TapaEnviosColaLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelEstadoConexionTerminal = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.LabelEstadoConexionCentral = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.BtnAyuda = New CapaRecursos.BotonNaranja()
        Me.BtnSalir = New CapaRecursos.BotonNaranja()
        Me.PanelPpal.SuspendLayout()
        Me.PanelConsola.SuspendLayout()
        Me.PanelEnvioForzado.SuspendLayout()
        Me.GroupBoxEnvioEntreFechas.SuspendLayout()
        Me.PanelMensajes.SuspendLayout()
        Me.MensajesGroupbox.SuspendLayout()
        Me.PanelColaEnvios.SuspendLayout()
        Me.GroupBoxColaEnvios.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelConsola)
        Me.PanelPpal.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelPpal.Size = New System.Drawing.Size(979, 704)
        '
        'PanelConsola
        '
        Me.PanelConsola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelConsola.BackColor = System.Drawing.Color.White
        Me.PanelConsola.Controls.Add(Me.PanelEnvioForzado)
        Me.PanelConsola.Controls.Add(Me.PanelMensajes)
        Me.PanelConsola.Controls.Add(Me.PanelColaEnvios)
        Me.PanelConsola.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelConsola.Controls.Add(Me.BtnAyuda)
        Me.PanelConsola.Controls.Add(Me.BtnSalir)
        Me.PanelConsola.Location = New System.Drawing.Point(13, 10)
        Me.PanelConsola.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelConsola.Name = "PanelConsola"
        Me.PanelConsola.Size = New System.Drawing.Size(953, 681)
        Me.PanelConsola.TabIndex = 0
        '
        'PanelEnvioForzado
        '
        Me.PanelEnvioForzado.Controls.Add(Me.GroupBoxEnvioEntreFechas)
        Me.PanelEnvioForzado.Controls.Add(Me.TapaEnvioEntreFechas)
        Me.PanelEnvioForzado.Location = New System.Drawing.Point(485, 72)
        Me.PanelEnvioForzado.Name = "PanelEnvioForzado"
        Me.PanelEnvioForzado.Size = New System.Drawing.Size(460, 250)
        Me.PanelEnvioForzado.TabIndex = 3
        '
        'GroupBoxEnvioEntreFechas
        '
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.EnvioFechaFinal)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.Label1)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.TellaNoLabelFormatFechaFinal)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.TellaNoLabelFormatFechaInicial)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.EnvioFechaIni)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.BtnEnvioEntreFechasCerrar)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me.LabelFechaInicialEnvio)
        Me.GroupBoxEnvioEntreFechas.Controls.Add(Me._btnEnvioGenerar)
        Me.GroupBoxEnvioEntreFechas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxEnvioEntreFechas.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxEnvioEntreFechas.Name = "GroupBoxEnvioEntreFechas"
        Me.GroupBoxEnvioEntreFechas.Size = New System.Drawing.Size(460, 250)
        Me.GroupBoxEnvioEntreFechas.TabIndex = 0
        Me.GroupBoxEnvioEntreFechas.TabStop = False
        Me.GroupBoxEnvioEntreFechas.Text = "Envío entre fechas"
        '
        'EnvioFechaFinal
        '
        Me.EnvioFechaFinal.BackColor = System.Drawing.Color.Transparent
        Me.EnvioFechaFinal.CausesValidation = False
        Me.EnvioFechaFinal.Location = New System.Drawing.Point(358, 132)
        Me.EnvioFechaFinal.Name = "EnvioFechaFinal"
        Me.EnvioFechaFinal.Size = New System.Drawing.Size(60, 25)
        Me.EnvioFechaFinal.TabIndex = 1
        Me.EnvioFechaFinal.TabStop = False
        Me.EnvioFechaFinal.Text = ". . ."
        Me.EnvioFechaFinal.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fecha final"
        '
        'TellaNoLabelFormatFechaFinal
        '
        Me.TellaNoLabelFormatFechaFinal.BackColor = System.Drawing.Color.White
        Me.TellaNoLabelFormatFechaFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TellaNoLabelFormatFechaFinal.Location = New System.Drawing.Point(144, 132)
        Me.TellaNoLabelFormatFechaFinal.Name = "TellaNoLabelFormatFechaFinal"
        Me.TellaNoLabelFormatFechaFinal.Size = New System.Drawing.Size(199, 25)
        Me.TellaNoLabelFormatFechaFinal.TabIndex = 3
        Me.TellaNoLabelFormatFechaFinal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoLabelFormatFechaFinal.VerFechaLimite = New Date(CType(0, Long))
        '
        'TellaNoLabelFormatFechaInicial
        '
        Me.TellaNoLabelFormatFechaInicial.BackColor = System.Drawing.Color.White
        Me.TellaNoLabelFormatFechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TellaNoLabelFormatFechaInicial.Location = New System.Drawing.Point(144, 89)
        Me.TellaNoLabelFormatFechaInicial.Name = "TellaNoLabelFormatFechaInicial"
        Me.TellaNoLabelFormatFechaInicial.Size = New System.Drawing.Size(199, 25)
        Me.TellaNoLabelFormatFechaInicial.TabIndex = 2
        Me.TellaNoLabelFormatFechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoLabelFormatFechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'EnvioFechaIni
        '
        Me.EnvioFechaIni.BackColor = System.Drawing.Color.Transparent
        Me.EnvioFechaIni.CausesValidation = False
        Me.EnvioFechaIni.Location = New System.Drawing.Point(358, 89)
        Me.EnvioFechaIni.Name = "EnvioFechaIni"
        Me.EnvioFechaIni.Size = New System.Drawing.Size(60, 25)
        Me.EnvioFechaIni.TabIndex = 0
        Me.EnvioFechaIni.TabStop = False
        Me.EnvioFechaIni.Text = ". . ."
        Me.EnvioFechaIni.UseVisualStyleBackColor = False
        '
        'BtnEnvioEntreFechasCerrar
        '
        Me.BtnEnvioEntreFechasCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEnvioEntreFechasCerrar.BackColor = System.Drawing.Color.Transparent
        Me.BtnEnvioEntreFechasCerrar.ConHover = True
        Me.BtnEnvioEntreFechasCerrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnEnvioEntreFechasCerrar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BtnEnvioEntreFechasCerrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnvioEntreFechasCerrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnEnvioEntreFechasCerrar.Image = Nothing
        Me.BtnEnvioEntreFechasCerrar.Location = New System.Drawing.Point(415, 15)
        Me.BtnEnvioEntreFechasCerrar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnEnvioEntreFechasCerrar.Name = "BtnEnvioEntreFechasCerrar"
        Me.BtnEnvioEntreFechasCerrar.Size = New System.Drawing.Size(41, 31)
        Me.BtnEnvioEntreFechasCerrar.TabIndex = 93
        Me.BtnEnvioEntreFechasCerrar.Text = Nothing
        Me.BtnEnvioEntreFechasCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFechaInicialEnvio
        '
        Me.LabelFechaInicialEnvio.AutoSize = True
        Me.LabelFechaInicialEnvio.Location = New System.Drawing.Point(43, 93)
        Me.LabelFechaInicialEnvio.Name = "LabelFechaInicialEnvio"
        Me.LabelFechaInicialEnvio.Size = New System.Drawing.Size(89, 17)
        Me.LabelFechaInicialEnvio.TabIndex = 1
        Me.LabelFechaInicialEnvio.Text = "Fecha inicial"
        '
        'btnEnvioGenerar
        '
        Me._btnEnvioGenerar.BackColor = System.Drawing.Color.Transparent
        Me._btnEnvioGenerar.ConHover = True
        Me._btnEnvioGenerar.DialogResult = System.Windows.Forms.DialogResult.None
        Me._btnEnvioGenerar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me._btnEnvioGenerar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnEnvioGenerar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me._btnEnvioGenerar.Image = Global.My.Resources.Resources.Image21
        Me._btnEnvioGenerar.Location = New System.Drawing.Point(154, 189)
        Me._btnEnvioGenerar.Name = "btnEnvioGenerar"
        Me._btnEnvioGenerar.Size = New System.Drawing.Size(152, 51)
        Me._btnEnvioGenerar.TabIndex = 4
        Me._btnEnvioGenerar.Text = "Generar"
        Me._btnEnvioGenerar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TapaEnvioEntreFechas
        '
        Me.TapaEnvioEntreFechas.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer)))
        Me.TapaEnvioEntreFechas.BeforeTouchSize = New System.Drawing.Size(460, 250)
        Me.TapaEnvioEntreFechas.BorderSides = CType((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
            Or System.Windows.Forms.Border3DSide.Right) _
            Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.TapaEnvioEntreFechas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TapaEnvioEntreFechas.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TapaEnvioEntreFechas.Image = Global.My.Resources.Resources.Image23
        Me.TapaEnvioEntreFechas.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TapaEnvioEntreFechas.Location = New System.Drawing.Point(0, 0)
        Me.TapaEnvioEntreFechas.Name = "TapaEnvioEntreFechas"
        Me.TapaEnvioEntreFechas.Padding = New System.Windows.Forms.Padding(0, 70, 0, 70)
        Me.TapaEnvioEntreFechas.Size = New System.Drawing.Size(460, 250)
        Me.TapaEnvioEntreFechas.TabIndex = 1
        Me.TapaEnvioEntreFechas.Text = "Envío entre fechas"
        Me.TapaEnvioEntreFechas.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PanelMensajes
        '
        Me.PanelMensajes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelMensajes.Controls.Add(Me.TapaMensajesConexionLabel)
        Me.PanelMensajes.Controls.Add(Me.MensajesGroupbox)
        Me.PanelMensajes.Location = New System.Drawing.Point(2, 332)
        Me.PanelMensajes.Name = "PanelMensajes"
        Me.PanelMensajes.Size = New System.Drawing.Size(949, 264)
        Me.PanelMensajes.TabIndex = 4
        '
        'TapaMensajesConexionLabel
        '
        Me.TapaMensajesConexionLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.TapaMensajesConexionLabel.BeforeTouchSize = New System.Drawing.Size(949, 264)
        Me.TapaMensajesConexionLabel.BorderSides = CType((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
            Or System.Windows.Forms.Border3DSide.Right) _
            Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.TapaMensajesConexionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TapaMensajesConexionLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TapaMensajesConexionLabel.Image = Global.My.Resources.Resources.Image19
        Me.TapaMensajesConexionLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TapaMensajesConexionLabel.Location = New System.Drawing.Point(0, 0)
        Me.TapaMensajesConexionLabel.Name = "TapaMensajesConexionLabel"
        Me.TapaMensajesConexionLabel.Padding = New System.Windows.Forms.Padding(0, 70, 0, 70)
        Me.TapaMensajesConexionLabel.Size = New System.Drawing.Size(949, 264)
        Me.TapaMensajesConexionLabel.TabIndex = 0
        Me.TapaMensajesConexionLabel.Text = "Mensajes detallados"
        Me.TapaMensajesConexionLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MensajesGroupbox
        '
        Me.MensajesGroupbox.Controls.Add(Me.BotonNaranjaBorrarLog)
        Me.MensajesGroupbox.Controls.Add(Me.ListBoxRapport)
        Me.MensajesGroupbox.Controls.Add(Me.BtnBorrarLog)
        Me.MensajesGroupbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MensajesGroupbox.Location = New System.Drawing.Point(0, 0)
        Me.MensajesGroupbox.Name = "MensajesGroupbox"
        Me.MensajesGroupbox.Size = New System.Drawing.Size(949, 264)
        Me.MensajesGroupbox.TabIndex = 1
        Me.MensajesGroupbox.TabStop = False
        Me.MensajesGroupbox.Text = "Mensajes"
        '
        'BotonNaranjaBorrarLog
        '
        Me.BotonNaranjaBorrarLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonNaranjaBorrarLog.BackColor = System.Drawing.Color.Transparent
        Me.BotonNaranjaBorrarLog.ConHover = True
        Me.BotonNaranjaBorrarLog.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonNaranjaBorrarLog.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BotonNaranjaBorrarLog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNaranjaBorrarLog.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BotonNaranjaBorrarLog.Image = Nothing
        Me.BotonNaranjaBorrarLog.Location = New System.Drawing.Point(415, 218)
        Me.BotonNaranjaBorrarLog.Margin = New System.Windows.Forms.Padding(4)
        Me.BotonNaranjaBorrarLog.Name = "BotonNaranjaBorrarLog"
        Me.BotonNaranjaBorrarLog.Size = New System.Drawing.Size(185, 39)
        Me.BotonNaranjaBorrarLog.TabIndex = 2
        Me.BotonNaranjaBorrarLog.Text = "Borrar"
        Me.BotonNaranjaBorrarLog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBoxRapport
        '
        Me.ListBoxRapport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxRapport.FormattingEnabled = True
        Me.ListBoxRapport.HorizontalScrollbar = True
        Me.ListBoxRapport.ItemHeight = 17
        Me.ListBoxRapport.Location = New System.Drawing.Point(7, 24)
        Me.ListBoxRapport.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBoxRapport.Name = "ListBoxRapport"
        Me.ListBoxRapport.Size = New System.Drawing.Size(857, 191)
        Me.ListBoxRapport.TabIndex = 0
        '
        'BtnBorrarLog
        '
        Me.BtnBorrarLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBorrarLog.BackColor = System.Drawing.Color.Transparent
        Me.BtnBorrarLog.ConHover = True
        Me.BtnBorrarLog.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnBorrarLog.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BtnBorrarLog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBorrarLog.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnBorrarLog.Image = Nothing
        Me.BtnBorrarLog.Location = New System.Drawing.Point(902, 15)
        Me.BtnBorrarLog.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnBorrarLog.Name = "BtnBorrarLog"
        Me.BtnBorrarLog.Size = New System.Drawing.Size(41, 31)
        Me.BtnBorrarLog.TabIndex = 1
        Me.BtnBorrarLog.Text = Nothing
        Me.BtnBorrarLog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelColaEnvios
        '
        Me.PanelColaEnvios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelColaEnvios.Controls.Add(Me.GroupBoxColaEnvios)
        Me.PanelColaEnvios.Controls.Add(Me.TapaEnviosColaLabel)
        Me.PanelColaEnvios.Location = New System.Drawing.Point(8, 72)
        Me.PanelColaEnvios.Name = "PanelColaEnvios"
        Me.PanelColaEnvios.Size = New System.Drawing.Size(451, 250)
        Me.PanelColaEnvios.TabIndex = 2
        '
        'GroupBoxColaEnvios
        '
        Me.GroupBoxColaEnvios.Controls.Add(Me.SincronizarBotonNaranja)
        Me.GroupBoxColaEnvios.Controls.Add(Me.BtnColaEnviosCerrar)
        Me.GroupBoxColaEnvios.Controls.Add(Me.ListViewEnvios)
        Me.GroupBoxColaEnvios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxColaEnvios.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxColaEnvios.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxColaEnvios.Name = "GroupBoxColaEnvios"
        Me.GroupBoxColaEnvios.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxColaEnvios.Size = New System.Drawing.Size(451, 250)
        Me.GroupBoxColaEnvios.TabIndex = 1
        Me.GroupBoxColaEnvios.TabStop = False
        Me.GroupBoxColaEnvios.Text = "Cola de envíos pendientes"
        '
        'SincronizarBotonNaranja
        '
        Me.SincronizarBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.SincronizarBotonNaranja.ConHover = True
        Me.SincronizarBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SincronizarBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.SincronizarBotonNaranja.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SincronizarBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SincronizarBotonNaranja.Image = Global.My.Resources.Resources.Image11
        Me.SincronizarBotonNaranja.Location = New System.Drawing.Point(149, 189)
        Me.SincronizarBotonNaranja.Margin = New System.Windows.Forms.Padding(4)
        Me.SincronizarBotonNaranja.Name = "SincronizarBotonNaranja"
        Me.SincronizarBotonNaranja.Size = New System.Drawing.Size(152, 51)
        Me.SincronizarBotonNaranja.TabIndex = 2
        Me.SincronizarBotonNaranja.Text = "Sincronizar"
        Me.SincronizarBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnColaEnviosCerrar
        '
        Me.BtnColaEnviosCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnColaEnviosCerrar.BackColor = System.Drawing.Color.Transparent
        Me.BtnColaEnviosCerrar.ConHover = True
        Me.BtnColaEnviosCerrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnColaEnviosCerrar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BtnColaEnviosCerrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnColaEnviosCerrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnColaEnviosCerrar.Image = Nothing
        Me.BtnColaEnviosCerrar.Location = New System.Drawing.Point(404, 15)
        Me.BtnColaEnviosCerrar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnColaEnviosCerrar.Name = "BtnColaEnviosCerrar"
        Me.BtnColaEnviosCerrar.Size = New System.Drawing.Size(41, 31)
        Me.BtnColaEnviosCerrar.TabIndex = 1
        Me.BtnColaEnviosCerrar.Text = Nothing
        Me.BtnColaEnviosCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListViewEnvios
        '
        Me.ListViewEnvios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewEnvios.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnId, Me.Fecha, Me.ColumnVersion, Me.Terminal, Me.Empresa})
        Me.ListViewEnvios.HideSelection = False
        Me.ListViewEnvios.Location = New System.Drawing.Point(8, 23)
        Me.ListViewEnvios.Margin = New System.Windows.Forms.Padding(4)
        Me.ListViewEnvios.Name = "ListViewEnvios"
        Me.ListViewEnvios.Size = New System.Drawing.Size(388, 158)
        Me.ListViewEnvios.TabIndex = 0
        Me.ListViewEnvios.UseCompatibleStateImageBehavior = False
        Me.ListViewEnvios.View = System.Windows.Forms.View.Details
        '
        'ColumnId
        '
        Me.ColumnId.Text = "ID"
        Me.ColumnId.Width = 40
        '
        'Fecha
        '
        Me.Fecha.Text = "Fecha"
        Me.Fecha.Width = 150
        '
        'ColumnVersion
        '
        Me.ColumnVersion.Text = "Versión"
        '
        'Terminal
        '
        Me.Terminal.DisplayIndex = 4
        Me.Terminal.Text = "Terminal"
        Me.Terminal.Width = 80
        '
        'Empresa
        '
        Me.Empresa.DisplayIndex = 3
        Me.Empresa.Text = "Emp"
        '
        'TapaEnviosColaLabel
        '
        Me.TapaEnviosColaLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.TapaEnviosColaLabel.BeforeTouchSize = New System.Drawing.Size(451, 250)
        Me.TapaEnviosColaLabel.BorderSides = CType((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
            Or System.Windows.Forms.Border3DSide.Right) _
            Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.TapaEnviosColaLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TapaEnviosColaLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TapaEnviosColaLabel.Image = Global.My.Resources.Resources.Image23
        Me.TapaEnviosColaLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TapaEnviosColaLabel.Location = New System.Drawing.Point(0, 0)
        Me.TapaEnviosColaLabel.Name = "TapaEnviosColaLabel"
        Me.TapaEnviosColaLabel.Padding = New System.Windows.Forms.Padding(0, 70, 0, 70)
        Me.TapaEnviosColaLabel.Size = New System.Drawing.Size(451, 250)
        Me.TapaEnviosColaLabel.TabIndex = 0
        Me.TapaEnviosColaLabel.Text = "Cola de envíos pendientes"
        Me.TapaEnviosColaLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.LabelEstadoConexionTerminal)
        Me.FlowLayoutPanel1.Controls.Add(Me.LabelEstadoConexionCentral)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(953, 65)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'LabelEstadoConexionTerminal
        '
        Me.LabelEstadoConexionTerminal.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, New System.Drawing.Color() {System.Drawing.Color.Green, System.Drawing.Color.Green, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))})
        Me.LabelEstadoConexionTerminal.BeforeTouchSize = New System.Drawing.Size(466, 51)
        Me.LabelEstadoConexionTerminal.BorderSides = CType((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
            Or System.Windows.Forms.Border3DSide.Right) _
            Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.LabelEstadoConexionTerminal.ForeColor = System.Drawing.Color.White
        Me.LabelEstadoConexionTerminal.Location = New System.Drawing.Point(4, 4)
        Me.LabelEstadoConexionTerminal.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelEstadoConexionTerminal.Name = "LabelEstadoConexionTerminal"
        Me.LabelEstadoConexionTerminal.Size = New System.Drawing.Size(466, 51)
        Me.LabelEstadoConexionTerminal.TabIndex = 1
        Me.LabelEstadoConexionTerminal.Text = "Agente de sincronización conectado"
        Me.LabelEstadoConexionTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEstadoConexionCentral
        '
        Me.LabelEstadoConexionCentral.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, New System.Drawing.Color() {System.Drawing.Color.Green, System.Drawing.Color.Green, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))})
        Me.LabelEstadoConexionCentral.BeforeTouchSize = New System.Drawing.Size(466, 51)
        Me.LabelEstadoConexionCentral.BorderSides = CType((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
            Or System.Windows.Forms.Border3DSide.Right) _
            Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.LabelEstadoConexionCentral.ForeColor = System.Drawing.Color.White
        Me.LabelEstadoConexionCentral.Location = New System.Drawing.Point(478, 4)
        Me.LabelEstadoConexionCentral.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelEstadoConexionCentral.Name = "LabelEstadoConexionCentral"
        Me.LabelEstadoConexionCentral.Size = New System.Drawing.Size(466, 51)
        Me.LabelEstadoConexionCentral.TabIndex = 1
        Me.LabelEstadoConexionCentral.Text = "Central de sincronización conectado"
        Me.LabelEstadoConexionCentral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAyuda
        '
        Me.BtnAyuda.BackColor = System.Drawing.Color.Transparent
        Me.BtnAyuda.ConHover = True
        Me.BtnAyuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAyuda.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BtnAyuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAyuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.BtnAyuda.Image = Nothing
        Me.BtnAyuda.Location = New System.Drawing.Point(220, 617)
        Me.BtnAyuda.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnAyuda.Name = "BtnAyuda"
        Me.BtnAyuda.Size = New System.Drawing.Size(140, 51)
        Me.BtnAyuda.TabIndex = 88
        Me.BtnAyuda.Text = "Ayuda"
        Me.BtnAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Transparent
        Me.BtnSalir.ConHover = True
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnSalir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BtnSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.BtnSalir.Image = Nothing
        Me.BtnSalir.Location = New System.Drawing.Point(528, 617)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(152, 51)
        Me.BtnSalir.TabIndex = 87
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormSincroConsolaTerminal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 704)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormSincroConsolaTerminal"
        Me.Text = "Consola terminal de sincronización"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelConsola.ResumeLayout(False)
        Me.PanelEnvioForzado.ResumeLayout(False)
        Me.GroupBoxEnvioEntreFechas.ResumeLayout(False)
        Me.GroupBoxEnvioEntreFechas.PerformLayout()
        Me.PanelMensajes.ResumeLayout(False)
        Me.MensajesGroupbox.ResumeLayout(False)
        Me.PanelColaEnvios.ResumeLayout(False)
        Me.GroupBoxColaEnvios.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelConsola As Panel
    Friend WithEvents GroupBoxColaEnvios As GroupBox
    Friend WithEvents ListViewEnvios As ListView
    Friend WithEvents BtnAyuda As CapaRecursos.BotonNaranja
    Friend WithEvents BtnSalir As CapaRecursos.BotonNaranja
    Friend WithEvents BtnBorrarLog As CapaRecursos.BotonNaranja
    Friend WithEvents LabelEstadoConexionTerminal As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents ListBoxRapport As ListBox
    Friend WithEvents LabelEstadoConexionCentral As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents TapaEnviosColaLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents TapaMensajesConexionLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents BtnColaEnviosCerrar As CapaRecursos.BotonNaranja
    Friend WithEvents MensajesGroupbox As GroupBox
    Friend WithEvents PanelMensajes As Panel
    Friend WithEvents PanelColaEnvios As Panel
    Friend WithEvents SincronizarBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents ColumnId As System.Windows.Forms.ColumnHeader
    Friend WithEvents Fecha As ColumnHeader
    Friend WithEvents ColumnVersion As ColumnHeader
    Friend WithEvents Empresa As ColumnHeader
    Friend WithEvents Terminal As ColumnHeader
    Friend WithEvents BotonNaranjaBorrarLog As CapaRecursos.BotonNaranja
    Friend WithEvents PanelEnvioForzado As Panel
    Friend WithEvents TapaEnvioEntreFechas As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents GroupBoxEnvioEntreFechas As GroupBox
    Friend WithEvents BtnEnvioEntreFechasCerrar As CapaRecursos.BotonNaranja
    Friend WithEvents _btnEnvioGenerar As CapaRecursos.BotonNaranja
    Friend WithEvents LabelFechaInicialEnvio As Label
    Friend WithEvents EnvioFechaIni As CapaUtil.TellaNoBotonClick
    Friend WithEvents EnvioFechaFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As Label
    Friend WithEvents TellaNoLabelFormatFechaFinal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TellaNoLabelFormatFechaInicial As CapaUtil.TellaNoLabelFormat
End Class
