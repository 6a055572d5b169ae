<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMonitorCocina
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMonitorCocina))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelPie = New System.Windows.Forms.Panel()
        Me.TellaNoBotonEnviarPasado = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonBuscar = New CapaUtil.TellaNoBotonSinFoco()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AvisoTellaNoLabelParpadeo = New CapaUtil.TellaNoLabelParpadeo()
        Me.BotonOpciones = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelContadorPaginas = New System.Windows.Forms.Label()
        Me.BotonPaginaUltima = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonPaginaInicial = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonAnularComanda = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonPaginaSiguiente = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonPaginaAnterior = New CapaUtil.TellaNoBotonSinFoco()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CtrlResumenPlatos = New CapaDatosCocina.CtrlResumenPlatos()
        Me.ToolStripOpciones = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripButton()
        Me.VerMonitorToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.VerMonitorToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.MonitorEntregaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.MonitorEntregaToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AvisoTPVToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AvisoTPVToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonResumenPlatos = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButttonAvisos = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonHistorico = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.DsMonitorCocina = New CapaDatosCocina.DsMonitorCocina()
        Me.PanelPie.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStripOpciones.SuspendLayout()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(691, 725)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'PanelPie
        '
        Me.PanelPie.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.PanelPie, 2)
        Me.PanelPie.Controls.Add(Me.TellaNoBotonEnviarPasado)
        Me.PanelPie.Controls.Add(Me.BotonBuscar)
        Me.PanelPie.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.PanelPie.Controls.Add(Me.AvisoTellaNoLabelParpadeo)
        Me.PanelPie.Controls.Add(Me.BotonOpciones)
        Me.PanelPie.Controls.Add(Me.LabelContadorPaginas)
        Me.PanelPie.Controls.Add(Me.BotonPaginaUltima)
        Me.PanelPie.Controls.Add(Me.BotonPaginaInicial)
        Me.PanelPie.Controls.Add(Me.BotonAnularComanda)
        Me.PanelPie.Controls.Add(Me.BotonPaginaSiguiente)
        Me.PanelPie.Controls.Add(Me.BotonPaginaAnterior)
        Me.PanelPie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPie.Location = New System.Drawing.Point(0, 725)
        Me.PanelPie.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelPie.Name = "PanelPie"
        Me.PanelPie.Size = New System.Drawing.Size(1024, 43)
        Me.PanelPie.TabIndex = 2
        '
        'TellaNoBotonEnviarPasado
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonEnviarPasado.Appearance = Appearance1
        Me.TellaNoBotonEnviarPasado.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonEnviarPasado.ConHover = True
        Me.TellaNoBotonEnviarPasado.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonEnviarPasado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonEnviarPasado.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TellaNoBotonEnviarPasado.Image = Nothing
        Me.TellaNoBotonEnviarPasado.Location = New System.Drawing.Point(624, 4)
        Me.TellaNoBotonEnviarPasado.Name = "TellaNoBotonEnviarPasado"
        Me.TellaNoBotonEnviarPasado.PressedAppearance = Appearance1
        Me.TellaNoBotonEnviarPasado.Size = New System.Drawing.Size(116, 33)
        Me.TellaNoBotonEnviarPasado.TabIndex = 12
        Me.TellaNoBotonEnviarPasado.Text = "Salida Platos"
        Me.TellaNoBotonEnviarPasado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonEnviarPasado.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonBuscar
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.BotonBuscar.Appearance = Appearance2
        Me.BotonBuscar.BackColor = System.Drawing.Color.Transparent
        Me.BotonBuscar.ConHover = True
        Me.BotonBuscar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonBuscar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBuscar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonBuscar.Image = Nothing
        Me.BotonBuscar.Location = New System.Drawing.Point(502, 4)
        Me.BotonBuscar.Name = "BotonBuscar"
        Me.BotonBuscar.PressedAppearance = Appearance2
        Me.BotonBuscar.Size = New System.Drawing.Size(116, 33)
        Me.BotonBuscar.TabIndex = 11
        Me.BotonBuscar.Text = "Buscar"
        Me.BotonBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonBuscar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(54, 21)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'AvisoTellaNoLabelParpadeo
        '
        Me.AvisoTellaNoLabelParpadeo.Activo = False
        Me.AvisoTellaNoLabelParpadeo.BackColor = System.Drawing.Color.Blue
        Me.AvisoTellaNoLabelParpadeo.BackColor1 = System.Drawing.Color.Blue
        Me.AvisoTellaNoLabelParpadeo.BackColor2 = System.Drawing.Color.Yellow
        Me.AvisoTellaNoLabelParpadeo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AvisoTellaNoLabelParpadeo.ForeColor = System.Drawing.Color.White
        Me.AvisoTellaNoLabelParpadeo.ForeColor1 = System.Drawing.Color.White
        Me.AvisoTellaNoLabelParpadeo.ForeColor2 = System.Drawing.Color.Red
        Me.AvisoTellaNoLabelParpadeo.Image = My.Resources.Resources.AVISO_COCINA32x32
        Me.AvisoTellaNoLabelParpadeo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AvisoTellaNoLabelParpadeo.Intervalo = 500.0R
        Me.AvisoTellaNoLabelParpadeo.Location = New System.Drawing.Point(756, 5)
        Me.AvisoTellaNoLabelParpadeo.Name = "AvisoTellaNoLabelParpadeo"
        Me.AvisoTellaNoLabelParpadeo.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AvisoTellaNoLabelParpadeo.Size = New System.Drawing.Size(120, 33)
        Me.AvisoTellaNoLabelParpadeo.TabIndex = 10
        Me.AvisoTellaNoLabelParpadeo.Text = "Avisos"
        Me.AvisoTellaNoLabelParpadeo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BotonOpciones
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.BotonOpciones.Appearance = Appearance3
        Me.BotonOpciones.BackColor = System.Drawing.Color.Transparent
        Me.BotonOpciones.ConHover = True
        Me.BotonOpciones.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonOpciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonOpciones.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonOpciones.Image = Nothing
        Me.BotonOpciones.Location = New System.Drawing.Point(882, 4)
        Me.BotonOpciones.Name = "BotonOpciones"
        Me.BotonOpciones.PressedAppearance = Appearance3
        Me.BotonOpciones.Size = New System.Drawing.Size(103, 33)
        Me.BotonOpciones.TabIndex = 9
        Me.BotonOpciones.Text = "Opciones"
        Me.BotonOpciones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonOpciones.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelContadorPaginas
        '
        Me.LabelContadorPaginas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelContadorPaginas.Location = New System.Drawing.Point(128, 2)
        Me.LabelContadorPaginas.Name = "LabelContadorPaginas"
        Me.LabelContadorPaginas.Size = New System.Drawing.Size(117, 37)
        Me.LabelContadorPaginas.TabIndex = 7
        Me.LabelContadorPaginas.Text = "0 / 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0 - 0) / 0"
        Me.LabelContadorPaginas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonPaginaUltima
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaUltima.Appearance = Appearance4
        Me.BotonPaginaUltima.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaUltima.ConHover = True
        Me.BotonPaginaUltima.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPaginaUltima.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPaginaUltima.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ultimo
        Me.BotonPaginaUltima.Image = Nothing
        Me.BotonPaginaUltima.Location = New System.Drawing.Point(311, 4)
        Me.BotonPaginaUltima.Name = "BotonPaginaUltima"
        Me.BotonPaginaUltima.PressedAppearance = Appearance4
        Me.BotonPaginaUltima.Size = New System.Drawing.Size(52, 33)
        Me.BotonPaginaUltima.TabIndex = 6
        Me.BotonPaginaUltima.Text = Nothing
        Me.BotonPaginaUltima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPaginaUltima.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'BotonPaginaInicial
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaInicial.Appearance = Appearance5
        Me.BotonPaginaInicial.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaInicial.ConHover = True
        Me.BotonPaginaInicial.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPaginaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPaginaInicial.Icono = CapaRecursos.BotonNaranja.IconoBoton.Primero
        Me.BotonPaginaInicial.Image = Nothing
        Me.BotonPaginaInicial.Location = New System.Drawing.Point(12, 4)
        Me.BotonPaginaInicial.Name = "BotonPaginaInicial"
        Me.BotonPaginaInicial.PressedAppearance = Appearance5
        Me.BotonPaginaInicial.Size = New System.Drawing.Size(52, 33)
        Me.BotonPaginaInicial.TabIndex = 5
        Me.BotonPaginaInicial.Text = Nothing
        Me.BotonPaginaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPaginaInicial.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Primero
        '
        'BotonAnularComanda
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.BotonAnularComanda.Appearance = Appearance6
        Me.BotonAnularComanda.BackColor = System.Drawing.Color.Transparent
        Me.BotonAnularComanda.ConHover = True
        Me.BotonAnularComanda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonAnularComanda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAnularComanda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonAnularComanda.Image = Nothing
        Me.BotonAnularComanda.Location = New System.Drawing.Point(380, 4)
        Me.BotonAnularComanda.Name = "BotonAnularComanda"
        Me.BotonAnularComanda.PressedAppearance = Appearance6
        Me.BotonAnularComanda.Size = New System.Drawing.Size(116, 33)
        Me.BotonAnularComanda.TabIndex = 4
        Me.BotonAnularComanda.Text = "Anular Comanda"
        Me.BotonAnularComanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonAnularComanda.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonPaginaSiguiente
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaSiguiente.Appearance = Appearance7
        Me.BotonPaginaSiguiente.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaSiguiente.ConHover = True
        Me.BotonPaginaSiguiente.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPaginaSiguiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPaginaSiguiente.Icono = CapaRecursos.BotonNaranja.IconoBoton.Avanzar
        Me.BotonPaginaSiguiente.Image = Nothing
        Me.BotonPaginaSiguiente.Location = New System.Drawing.Point(253, 4)
        Me.BotonPaginaSiguiente.Name = "BotonPaginaSiguiente"
        Me.BotonPaginaSiguiente.PressedAppearance = Appearance7
        Me.BotonPaginaSiguiente.Size = New System.Drawing.Size(52, 33)
        Me.BotonPaginaSiguiente.TabIndex = 2
        Me.BotonPaginaSiguiente.Text = Nothing
        Me.BotonPaginaSiguiente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPaginaSiguiente.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'BotonPaginaAnterior
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaAnterior.Appearance = Appearance8
        Me.BotonPaginaAnterior.BackColor = System.Drawing.Color.Transparent
        Me.BotonPaginaAnterior.ConHover = True
        Me.BotonPaginaAnterior.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPaginaAnterior.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPaginaAnterior.Icono = CapaRecursos.BotonNaranja.IconoBoton.Retroceder
        Me.BotonPaginaAnterior.Image = Nothing
        Me.BotonPaginaAnterior.Location = New System.Drawing.Point(70, 4)
        Me.BotonPaginaAnterior.Name = "BotonPaginaAnterior"
        Me.BotonPaginaAnterior.PressedAppearance = Appearance8
        Me.BotonPaginaAnterior.Size = New System.Drawing.Size(52, 33)
        Me.BotonPaginaAnterior.TabIndex = 1
        Me.BotonPaginaAnterior.Text = Nothing
        Me.BotonPaginaAnterior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPaginaAnterior.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Retroceder
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 333.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CtrlResumenPlatos, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelPie, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 94.48819!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.511811!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1024, 768)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'CtrlResumenPlatos
        '
        Me.CtrlResumenPlatos.ColorFondoComanda = System.Drawing.Color.Empty
        Me.CtrlResumenPlatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CtrlResumenPlatos.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtrlResumenPlatos.Location = New System.Drawing.Point(693, 2)
        Me.CtrlResumenPlatos.Margin = New System.Windows.Forms.Padding(2)
        Me.CtrlResumenPlatos.MostrarLineasVacias = True
        Me.CtrlResumenPlatos.Name = "CtrlResumenPlatos"
        Me.CtrlResumenPlatos.Size = New System.Drawing.Size(329, 721)
        Me.CtrlResumenPlatos.TabIndex = 8
        Me.CtrlResumenPlatos.Visible = False
        '
        'ToolStripOpciones
        '
        Me.ToolStripOpciones.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripOpciones.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripOpciones.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripOpciones.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripOpciones.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.ToolStripLabel1, Me.VerMonitorToolStripButton, Me.VerMonitorToolStripSeparator, Me.MonitorEntregaToolStripButton, Me.MonitorEntregaToolStripSeparator, Me.AvisoTPVToolStripButton, Me.AvisoTPVToolStripSeparator, Me.ToolStripButtonResumenPlatos, Me.ToolStripSeparator3, Me.ToolStripButttonAvisos, Me.ToolStripSeparator4, Me.ToolStripButtonHistorico, Me.ToolStripSeparator2, Me.ToolStripButtonSalir})
        Me.ToolStripOpciones.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripOpciones.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripOpciones.Name = "ToolStripOpciones"
        Me.ToolStripOpciones.Size = New System.Drawing.Size(200, 574)
        Me.ToolStripOpciones.TabIndex = 0
        Me.ToolStripOpciones.Visible = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(198, 29)
        Me.ToolStripLabel1.Text = "Opciones"
        '
        'VerMonitorToolStripButton
        '
        Me.VerMonitorToolStripButton.Image = My.Resources.Resources.ico_menu_gral_conectividad
        Me.VerMonitorToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerMonitorToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerMonitorToolStripButton.Name = "VerMonitorToolStripButton"
        Me.VerMonitorToolStripButton.Size = New System.Drawing.Size(198, 69)
        Me.VerMonitorToolStripButton.Text = "Ver Monitor "
        Me.VerMonitorToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'VerMonitorToolStripSeparator
        '
        Me.VerMonitorToolStripSeparator.Name = "VerMonitorToolStripSeparator"
        Me.VerMonitorToolStripSeparator.Size = New System.Drawing.Size(198, 6)
        '
        'MonitorEntregaToolStripButton
        '
        Me.MonitorEntregaToolStripButton.Image = My.Resources.Resources.ico_menu_gral_stock
        Me.MonitorEntregaToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MonitorEntregaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MonitorEntregaToolStripButton.Name = "MonitorEntregaToolStripButton"
        Me.MonitorEntregaToolStripButton.Size = New System.Drawing.Size(198, 69)
        Me.MonitorEntregaToolStripButton.Text = "Monitor de entregas"
        Me.MonitorEntregaToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MonitorEntregaToolStripSeparator
        '
        Me.MonitorEntregaToolStripSeparator.Name = "MonitorEntregaToolStripSeparator"
        Me.MonitorEntregaToolStripSeparator.Size = New System.Drawing.Size(198, 6)
        '
        'AvisoTPVToolStripButton
        '
        Me.AvisoTPVToolStripButton.Image = My.Resources.Resources.AvisoTPV
        Me.AvisoTPVToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AvisoTPVToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AvisoTPVToolStripButton.Name = "AvisoTPVToolStripButton"
        Me.AvisoTPVToolStripButton.Size = New System.Drawing.Size(198, 61)
        Me.AvisoTPVToolStripButton.Text = "Mensaje"
        Me.AvisoTPVToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'AvisoTPVToolStripSeparator
        '
        Me.AvisoTPVToolStripSeparator.Name = "AvisoTPVToolStripSeparator"
        Me.AvisoTPVToolStripSeparator.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripButtonResumenPlatos
        '
        Me.ToolStripButtonResumenPlatos.Image = My.Resources.Resources.ico_menu_gral_albaranes
        Me.ToolStripButtonResumenPlatos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonResumenPlatos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonResumenPlatos.Name = "ToolStripButtonResumenPlatos"
        Me.ToolStripButtonResumenPlatos.Size = New System.Drawing.Size(198, 69)
        Me.ToolStripButtonResumenPlatos.Text = "Resumen de platos"
        Me.ToolStripButtonResumenPlatos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripButttonAvisos
        '
        Me.ToolStripButttonAvisos.Image = My.Resources.Resources.AVISO_COCINA32x32
        Me.ToolStripButttonAvisos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButttonAvisos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButttonAvisos.Name = "ToolStripButttonAvisos"
        Me.ToolStripButttonAvisos.Size = New System.Drawing.Size(198, 61)
        Me.ToolStripButttonAvisos.Text = "Avisos Leídos"
        Me.ToolStripButttonAvisos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripButtonHistorico
        '
        Me.ToolStripButtonHistorico.Image = My.Resources.Resources.ico_menu_gral_ficheros
        Me.ToolStripButtonHistorico.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonHistorico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHistorico.Name = "ToolStripButtonHistorico"
        Me.ToolStripButtonHistorico.Size = New System.Drawing.Size(198, 69)
        Me.ToolStripButtonHistorico.Text = "Histórico"
        Me.ToolStripButtonHistorico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripButtonSalir
        '
        Me.ToolStripButtonSalir.Image = My.Resources.Resources.ico_menu_gral_salir
        Me.ToolStripButtonSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSalir.Name = "ToolStripButtonSalir"
        Me.ToolStripButtonSalir.Size = New System.Drawing.Size(198, 69)
        Me.ToolStripButtonSalir.Text = "Salir"
        Me.ToolStripButtonSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DsMonitorCocina
        '
        Me.DsMonitorCocina.DataSetName = "DsMonitorCocina"
        Me.DsMonitorCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormMonitorCocina
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.ToolStripOpciones)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormMonitorCocina"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PanelPie.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStripOpciones.ResumeLayout(False)
        Me.ToolStripOpciones.PerformLayout()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelPie As System.Windows.Forms.Panel
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents BotonPaginaSiguiente As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonPaginaAnterior As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BotonAnularComanda As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DsMonitorCocina As CapaDatosCocina.DsMonitorCocina
    Friend WithEvents BotonPaginaUltima As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonPaginaInicial As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelContadorPaginas As System.Windows.Forms.Label
    Friend WithEvents CtrlResumenPlatos As CapaDatosCocina.CtrlResumenPlatos
    Friend WithEvents BotonOpciones As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ToolStripOpciones As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AvisoTPVToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonResumenPlatos As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonHistorico As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents AvisoTellaNoLabelParpadeo As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ToolStripButttonAvisos As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BotonBuscar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TellaNoBotonEnviarPasado As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AvisoTPVToolStripButton As ToolStripButton
    Friend WithEvents MonitorEntregaToolStripButton As ToolStripButton
    Friend WithEvents MonitorEntregaToolStripSeparator As ToolStripSeparator
    Friend WithEvents VerMonitorToolStripButton As ToolStripButton
    Friend WithEvents VerMonitorToolStripSeparator As ToolStripSeparator
End Class
