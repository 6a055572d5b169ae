<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormMonitorCocinaReader
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Me.FlowLayoutPanelComandas = New System.Windows.Forms.FlowLayoutPanel()
      Me.ToolStripOpciones = New System.Windows.Forms.ToolStrip()
      Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripButton()
      Me.AutoCargarToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
      Me.AutoCargarDesactivadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
      Me.AutoCargar30SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
      Me.AutoCargar1MinutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
      Me.AutorefrescoToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
      Me.ToolStripButtonResumenPlatos = New System.Windows.Forms.ToolStripButton()
      Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
      Me.ToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
      Me.PanelPie = New System.Windows.Forms.Panel()
      Me.NombreConexionLabel = New System.Windows.Forms.Label()
      Me.RefrescarTellaNoBotonSinFoco = New CapaUtil.TellaNoBotonSinFoco()
      Me.LabelContadorPaginas = New System.Windows.Forms.Label()
      Me.BotonPaginaUltima = New CapaUtil.TellaNoBotonSinFoco()
      Me.BotonPaginaInicial = New CapaUtil.TellaNoBotonSinFoco()
      Me.BotonOpciones = New CapaUtil.TellaNoBotonSinFoco()
      Me.BotonPaginaSiguiente = New CapaUtil.TellaNoBotonSinFoco()
      Me.BotonPaginaAnterior = New CapaUtil.TellaNoBotonSinFoco()
      Me.TableLayoutPanelPpal = New System.Windows.Forms.TableLayoutPanel()
      Me.CtrlResumenPlatos = New CapaDatosCocina.CtrlResumenPlatos()
      Me.DsMonitorCocina = New CapaDatosCocina.DsMonitorCocina()
      Me.AutoCargarTimer = New System.Windows.Forms.Timer(Me.components)
      Me.ToolStripOpciones.SuspendLayout()
      Me.PanelPie.SuspendLayout()
      Me.TableLayoutPanelPpal.SuspendLayout()
      CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'FlowLayoutPanelComandas
      '
      Me.FlowLayoutPanelComandas.AutoSize = True
      Me.FlowLayoutPanelComandas.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.FlowLayoutPanelComandas.Dock = System.Windows.Forms.DockStyle.Fill
      Me.FlowLayoutPanelComandas.Location = New System.Drawing.Point(0, 41)
      Me.FlowLayoutPanelComandas.Margin = New System.Windows.Forms.Padding(0)
      Me.FlowLayoutPanelComandas.Name = "FlowLayoutPanelComandas"
      Me.FlowLayoutPanelComandas.Padding = New System.Windows.Forms.Padding(2)
      Me.FlowLayoutPanelComandas.Size = New System.Drawing.Size(685, 721)
      Me.FlowLayoutPanelComandas.TabIndex = 1
      '
      'ToolStripOpciones
      '
      Me.ToolStripOpciones.BackColor = System.Drawing.SystemColors.ActiveCaption
      Me.ToolStripOpciones.Dock = System.Windows.Forms.DockStyle.None
      Me.ToolStripOpciones.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ToolStripOpciones.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
      Me.ToolStripOpciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.AutoCargarToolStripButton, Me.AutorefrescoToolStripSeparator, Me.ToolStripButtonResumenPlatos, Me.ToolStripSeparator3, Me.ToolStripButtonSalir})
      Me.ToolStripOpciones.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
      Me.ToolStripOpciones.Location = New System.Drawing.Point(0, 0)
      Me.ToolStripOpciones.Name = "ToolStripOpciones"
      Me.ToolStripOpciones.Size = New System.Drawing.Size(184, 286)
      Me.ToolStripOpciones.TabIndex = 1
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
      Me.ToolStripLabel1.Size = New System.Drawing.Size(182, 29)
      Me.ToolStripLabel1.Text = "Opciones"
      '
      'AutoCargarToolStripButton
      '
      Me.AutoCargarToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoCargarDesactivadoToolStripMenuItem, Me.AutoCargar30SegundosToolStripMenuItem, Me.AutoCargar1MinutoToolStripMenuItem})
      Me.AutoCargarToolStripButton.Image = My.Resources.Resources.fa_download_64
      Me.AutoCargarToolStripButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
      Me.AutoCargarToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
      Me.AutoCargarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.AutoCargarToolStripButton.Name = "AutoCargarToolStripButton"
      Me.AutoCargarToolStripButton.ShowDropDownArrow = False
      Me.AutoCargarToolStripButton.Size = New System.Drawing.Size(182, 93)
      Me.AutoCargarToolStripButton.Text = "AutoCargar"
      Me.AutoCargarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
      Me.AutoCargarToolStripButton.ToolTipText = "AutoRefresco"
      '
      'AutoCargarDesactivadoToolStripMenuItem
      '
      Me.AutoCargarDesactivadoToolStripMenuItem.Name = "AutoCargarDesactivadoToolStripMenuItem"
      Me.AutoCargarDesactivadoToolStripMenuItem.Size = New System.Drawing.Size(197, 30)
      Me.AutoCargarDesactivadoToolStripMenuItem.Text = "Desactivado"
      '
      'AutoCargar30SegundosToolStripMenuItem
      '
      Me.AutoCargar30SegundosToolStripMenuItem.Name = "AutoCargar30SegundosToolStripMenuItem"
      Me.AutoCargar30SegundosToolStripMenuItem.Size = New System.Drawing.Size(197, 30)
      Me.AutoCargar30SegundosToolStripMenuItem.Text = "30 segundos"
      '
      'AutoCargar1MinutoToolStripMenuItem
      '
      Me.AutoCargar1MinutoToolStripMenuItem.Name = "AutoCargar1MinutoToolStripMenuItem"
      Me.AutoCargar1MinutoToolStripMenuItem.Size = New System.Drawing.Size(197, 30)
      Me.AutoCargar1MinutoToolStripMenuItem.Text = "1 minuto"
      '
      'AutorefrescoToolStripSeparator
      '
      Me.AutorefrescoToolStripSeparator.Name = "AutorefrescoToolStripSeparator"
      Me.AutorefrescoToolStripSeparator.Size = New System.Drawing.Size(182, 6)
      '
      'ToolStripButtonResumenPlatos
      '
      Me.ToolStripButtonResumenPlatos.Image = My.Resources.Resources.tpv_transp
      Me.ToolStripButtonResumenPlatos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
      Me.ToolStripButtonResumenPlatos.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonResumenPlatos.Name = "ToolStripButtonResumenPlatos"
      Me.ToolStripButtonResumenPlatos.Size = New System.Drawing.Size(182, 61)
      Me.ToolStripButtonResumenPlatos.Text = "Resumen de platos"
      Me.ToolStripButtonResumenPlatos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
      '
      'ToolStripSeparator3
      '
      Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
      Me.ToolStripSeparator3.Size = New System.Drawing.Size(182, 6)
      '
      'ToolStripButtonSalir
      '
      Me.ToolStripButtonSalir.Image = My.Resources.Resources.salir_transp
      Me.ToolStripButtonSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
      Me.ToolStripButtonSalir.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonSalir.Name = "ToolStripButtonSalir"
      Me.ToolStripButtonSalir.Size = New System.Drawing.Size(182, 61)
      Me.ToolStripButtonSalir.Text = "Salir"
      Me.ToolStripButtonSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
      '
      'PanelPie
      '
      Me.PanelPie.BackColor = System.Drawing.Color.WhiteSmoke
      Me.TableLayoutPanelPpal.SetColumnSpan(Me.PanelPie, 2)
      Me.PanelPie.Controls.Add(Me.NombreConexionLabel)
      Me.PanelPie.Controls.Add(Me.RefrescarTellaNoBotonSinFoco)
      Me.PanelPie.Controls.Add(Me.LabelContadorPaginas)
      Me.PanelPie.Controls.Add(Me.BotonPaginaUltima)
      Me.PanelPie.Controls.Add(Me.BotonPaginaInicial)
      Me.PanelPie.Controls.Add(Me.BotonOpciones)
      Me.PanelPie.Controls.Add(Me.BotonPaginaSiguiente)
      Me.PanelPie.Controls.Add(Me.BotonPaginaAnterior)
      Me.PanelPie.Dock = System.Windows.Forms.DockStyle.Fill
      Me.PanelPie.Location = New System.Drawing.Point(0, 0)
      Me.PanelPie.Margin = New System.Windows.Forms.Padding(0)
      Me.PanelPie.Name = "PanelPie"
      Me.PanelPie.Size = New System.Drawing.Size(1018, 41)
      Me.PanelPie.TabIndex = 2
      '
      'NombreConexionLabel
      '
      Me.NombreConexionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
      Me.NombreConexionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.NombreConexionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.NombreConexionLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.NombreConexionLabel.Location = New System.Drawing.Point(700, 6)
      Me.NombreConexionLabel.Name = "NombreConexionLabel"
      Me.NombreConexionLabel.Size = New System.Drawing.Size(315, 30)
      Me.NombreConexionLabel.TabIndex = 10
      Me.NombreConexionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'RefrescarTellaNoBotonSinFoco
      '
      Me.RefrescarTellaNoBotonSinFoco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
      Me.RefrescarTellaNoBotonSinFoco.Appearance = Appearance1
      Me.RefrescarTellaNoBotonSinFoco.BackColor = System.Drawing.Color.Transparent
      Me.RefrescarTellaNoBotonSinFoco.ConHover = True
      Me.RefrescarTellaNoBotonSinFoco.DialogResult = System.Windows.Forms.DialogResult.None
      Me.RefrescarTellaNoBotonSinFoco.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaRedondead
      Me.RefrescarTellaNoBotonSinFoco.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RefrescarTellaNoBotonSinFoco.Icono = CapaRecursos.BotonNaranja.IconoBoton.error1
      Me.RefrescarTellaNoBotonSinFoco.Image = Nothing
      Me.RefrescarTellaNoBotonSinFoco.Location = New System.Drawing.Point(175, 4)
      Me.RefrescarTellaNoBotonSinFoco.Name = "RefrescarTellaNoBotonSinFoco"
      Me.RefrescarTellaNoBotonSinFoco.PressedAppearance = Appearance1
      Me.RefrescarTellaNoBotonSinFoco.Size = New System.Drawing.Size(135, 32)
      Me.RefrescarTellaNoBotonSinFoco.TabIndex = 9
      Me.RefrescarTellaNoBotonSinFoco.Text = "Cargar"
      Me.RefrescarTellaNoBotonSinFoco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.RefrescarTellaNoBotonSinFoco.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.TextoSolo
      '
      'LabelContadorPaginas
      '
      Me.LabelContadorPaginas.BackColor = System.Drawing.SystemColors.ControlDark
      Me.LabelContadorPaginas.Location = New System.Drawing.Point(450, 2)
      Me.LabelContadorPaginas.Name = "LabelContadorPaginas"
      Me.LabelContadorPaginas.Size = New System.Drawing.Size(117, 37)
      Me.LabelContadorPaginas.TabIndex = 7
      Me.LabelContadorPaginas.Text = "0 / 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0 - 0) / 0"
      Me.LabelContadorPaginas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'BotonPaginaUltima
      '
      Me.BotonPaginaUltima.Appearance = Appearance2
      Me.BotonPaginaUltima.BackColor = System.Drawing.Color.WhiteSmoke
      Me.BotonPaginaUltima.ConHover = True
      Me.BotonPaginaUltima.DialogResult = System.Windows.Forms.DialogResult.None
      Me.BotonPaginaUltima.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaRedondead
      Me.BotonPaginaUltima.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.BotonPaginaUltima.Icono = CapaRecursos.BotonNaranja.IconoBoton.MasFinAcceso
      Me.BotonPaginaUltima.Image = Nothing
      Me.BotonPaginaUltima.Location = New System.Drawing.Point(633, 4)
      Me.BotonPaginaUltima.Name = "BotonPaginaUltima"
      Me.BotonPaginaUltima.PressedAppearance = Appearance2
      Me.BotonPaginaUltima.Size = New System.Drawing.Size(52, 33)
      Me.BotonPaginaUltima.TabIndex = 6
      Me.BotonPaginaUltima.Text = Nothing
      Me.BotonPaginaUltima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.BotonPaginaUltima.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
      '
      'BotonPaginaInicial
      '
      Me.BotonPaginaInicial.Appearance = Appearance3
      Me.BotonPaginaInicial.BackColor = System.Drawing.Color.WhiteSmoke
      Me.BotonPaginaInicial.ConHover = True
      Me.BotonPaginaInicial.DialogResult = System.Windows.Forms.DialogResult.None
      Me.BotonPaginaInicial.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaRedondead
      Me.BotonPaginaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.BotonPaginaInicial.Icono = CapaRecursos.BotonNaranja.IconoBoton.MenosInicioAcceso
      Me.BotonPaginaInicial.Image = Nothing
      Me.BotonPaginaInicial.Location = New System.Drawing.Point(334, 4)
      Me.BotonPaginaInicial.Name = "BotonPaginaInicial"
      Me.BotonPaginaInicial.PressedAppearance = Appearance3
      Me.BotonPaginaInicial.Size = New System.Drawing.Size(52, 33)
      Me.BotonPaginaInicial.TabIndex = 5
      Me.BotonPaginaInicial.Text = Nothing
      Me.BotonPaginaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.BotonPaginaInicial.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArribaMarca
      '
      'BotonOpciones
      '
      Me.BotonOpciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.BotonOpciones.Appearance = Appearance4
      Me.BotonOpciones.BackColor = System.Drawing.Color.Transparent
      Me.BotonOpciones.ConHover = True
      Me.BotonOpciones.DialogResult = System.Windows.Forms.DialogResult.None
      Me.BotonOpciones.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaRedondead
      Me.BotonOpciones.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.BotonOpciones.Icono = CapaRecursos.BotonNaranja.IconoBoton.error1
      Me.BotonOpciones.Image = Nothing
      Me.BotonOpciones.Location = New System.Drawing.Point(3, 4)
      Me.BotonOpciones.Name = "BotonOpciones"
      Me.BotonOpciones.PressedAppearance = Appearance4
      Me.BotonOpciones.Size = New System.Drawing.Size(154, 32)
      Me.BotonOpciones.TabIndex = 4
      Me.BotonOpciones.Text = "Opciones"
      Me.BotonOpciones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.BotonOpciones.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.TextoSolo
      '
      'BotonPaginaSiguiente
      '
      Me.BotonPaginaSiguiente.Appearance = Appearance5
      Me.BotonPaginaSiguiente.BackColor = System.Drawing.Color.WhiteSmoke
      Me.BotonPaginaSiguiente.ConHover = True
      Me.BotonPaginaSiguiente.DialogResult = System.Windows.Forms.DialogResult.None
      Me.BotonPaginaSiguiente.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaRedondead
      Me.BotonPaginaSiguiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.BotonPaginaSiguiente.Icono = CapaRecursos.BotonNaranja.IconoBoton.MasAcceso
      Me.BotonPaginaSiguiente.Image = Nothing
      Me.BotonPaginaSiguiente.Location = New System.Drawing.Point(575, 4)
      Me.BotonPaginaSiguiente.Name = "BotonPaginaSiguiente"
      Me.BotonPaginaSiguiente.PressedAppearance = Appearance5
      Me.BotonPaginaSiguiente.Size = New System.Drawing.Size(52, 33)
      Me.BotonPaginaSiguiente.TabIndex = 2
      Me.BotonPaginaSiguiente.Text = Nothing
      Me.BotonPaginaSiguiente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.BotonPaginaSiguiente.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha
      '
      'BotonPaginaAnterior
      '
      Me.BotonPaginaAnterior.Appearance = Appearance6
      Me.BotonPaginaAnterior.BackColor = System.Drawing.Color.WhiteSmoke
      Me.BotonPaginaAnterior.ConHover = True
      Me.BotonPaginaAnterior.DialogResult = System.Windows.Forms.DialogResult.None
      Me.BotonPaginaAnterior.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaRedondead
      Me.BotonPaginaAnterior.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.BotonPaginaAnterior.Icono = CapaRecursos.BotonNaranja.IconoBoton.MenosAcceso
      Me.BotonPaginaAnterior.Image = Nothing
      Me.BotonPaginaAnterior.Location = New System.Drawing.Point(392, 4)
      Me.BotonPaginaAnterior.Name = "BotonPaginaAnterior"
      Me.BotonPaginaAnterior.PressedAppearance = Appearance6
      Me.BotonPaginaAnterior.Size = New System.Drawing.Size(52, 33)
      Me.BotonPaginaAnterior.TabIndex = 1
      Me.BotonPaginaAnterior.Text = Nothing
      Me.BotonPaginaAnterior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.BotonPaginaAnterior.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaMarca
      '
      'TableLayoutPanelPpal
      '
      Me.TableLayoutPanelPpal.ColumnCount = 2
      Me.TableLayoutPanelPpal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
      Me.TableLayoutPanelPpal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 333.0!))
      Me.TableLayoutPanelPpal.Controls.Add(Me.CtrlResumenPlatos, 1, 1)
      Me.TableLayoutPanelPpal.Controls.Add(Me.PanelPie, 0, 0)
      Me.TableLayoutPanelPpal.Controls.Add(Me.FlowLayoutPanelComandas, 0, 1)
      Me.TableLayoutPanelPpal.Dock = System.Windows.Forms.DockStyle.Fill
      Me.TableLayoutPanelPpal.Location = New System.Drawing.Point(0, 0)
      Me.TableLayoutPanelPpal.Name = "TableLayoutPanelPpal"
      Me.TableLayoutPanelPpal.RowCount = 2
      Me.TableLayoutPanelPpal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.500649!))
      Me.TableLayoutPanelPpal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 94.49935!))
      Me.TableLayoutPanelPpal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
      Me.TableLayoutPanelPpal.Size = New System.Drawing.Size(1018, 762)
      Me.TableLayoutPanelPpal.TabIndex = 3
      '
      'CtrlResumenPlatos
      '
      Me.CtrlResumenPlatos.Dock = System.Windows.Forms.DockStyle.Fill
      Me.CtrlResumenPlatos.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.CtrlResumenPlatos.Location = New System.Drawing.Point(687, 43)
      Me.CtrlResumenPlatos.Margin = New System.Windows.Forms.Padding(2)
      Me.CtrlResumenPlatos.Name = "CtrlResumenPlatos"
      Me.CtrlResumenPlatos.Size = New System.Drawing.Size(329, 717)
      Me.CtrlResumenPlatos.TabIndex = 8
      Me.CtrlResumenPlatos.Visible = False
      '
      'DsMonitorCocina
      '
      Me.DsMonitorCocina.DataSetName = "DsMonitorCocina"
      Me.DsMonitorCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
      '
      'FormMonitorCocinaReader
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(1018, 762)
      Me.ControlBox = False
      Me.Controls.Add(Me.ToolStripOpciones)
      Me.Controls.Add(Me.TableLayoutPanelPpal)
      Me.DoubleBuffered = True
      Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.KeyPreview = True
      Me.Margin = New System.Windows.Forms.Padding(4)
      Me.MinimumSize = New System.Drawing.Size(1024, 768)
      Me.Name = "FormMonitorCocinaReader"
      Me.ShowIcon = False
      Me.ShowInTaskbar = False
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.ToolStripOpciones.ResumeLayout(False)
      Me.ToolStripOpciones.PerformLayout()
      Me.PanelPie.ResumeLayout(False)
      Me.TableLayoutPanelPpal.ResumeLayout(False)
      Me.TableLayoutPanelPpal.PerformLayout()
      CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanelComandas As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelPie As System.Windows.Forms.Panel
    Friend WithEvents BotonPaginaSiguiente As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonPaginaAnterior As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TableLayoutPanelPpal As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DsMonitorCocina As CapaDatosCocina.DsMonitorCocina
    Friend WithEvents BotonPaginaUltima As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonPaginaInicial As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelContadorPaginas As System.Windows.Forms.Label
    Friend WithEvents CtrlResumenPlatos As CapaDatosCocina.CtrlResumenPlatos
    Friend WithEvents BotonOpciones As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefrescarTellaNoBotonSinFoco As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NombreConexionLabel As System.Windows.Forms.Label
    Friend WithEvents ToolStripOpciones As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutorefrescoToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonResumenPlatos As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoCargarToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AutoCargarDesactivadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoCargar30SegundosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoCargar1MinutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoCargarTimer As System.Windows.Forms.Timer
End Class
