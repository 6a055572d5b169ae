<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDisenyoTickets
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NivelesImpresion", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodNivel")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.CopiasMatrizEntregaLabel = New System.Windows.Forms.Label()
        Me.SaltosLogoLabel = New System.Windows.Forms.Label()
        Me.AlturaMMLabel = New System.Windows.Forms.Label()
        Me.EspaciosMargenLabel = New System.Windows.Forms.Label()
        Me.CopiasLabel1 = New System.Windows.Forms.Label()
        Me.TextBoxCaracteresAnchura = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BotonNaranjaProbar = New CapaRecursos.BotonNaranja()
        Me.TellaNoBotonAyuda = New CapaRecursos.BotonNaranja()
        Me.ZBotonTecladoTactil = New CapaRecursos.BotonNaranja()
        Me.ZBotonCargar = New CapaRecursos.BotonNaranja()
        Me.ZBotonGuardar = New CapaRecursos.BotonNaranja()
        Me.ZBotonSalir = New CapaRecursos.BotonNaranja()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SaltosLogoTextBox = New System.Windows.Forms.TextBox()
        Me.OpcionesSerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SaltosInicioTextBox = New System.Windows.Forms.TextBox()
        Me.SaltosFinalTextBox = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelSecciones = New System.Windows.Forms.Label()
        Me.SeccionComboBox = New System.Windows.Forms.ComboBox()
        Me.SeccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZDsConfiguracionDisenyo = New CapaUtil.zDsConfiguracionDisenyo()
        Me.AlturaMMMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EspaciosMargenTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CaracteresExpandidosTextBox = New System.Windows.Forms.TextBox()
        Me.LabelTitulo = New System.Windows.Forms.Label()
        Me.LabelNombreDisenyo = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ImprimirLogoCheckBox = New System.Windows.Forms.CheckBox()
        Me.NoImprimirLineasEnBlancoCheckBox = New System.Windows.Forms.CheckBox()
        Me.SubstituirCerosXBlancosCheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.SlipPrinterCheckBox = New System.Windows.Forms.CheckBox()
        Me.CopiasTextBox = New System.Windows.Forms.TextBox()
        Me.LineasPorPaginaTextBox = New System.Windows.Forms.TextBox()
        Me.LabelLineasXPagina = New System.Windows.Forms.Label()
        Me.TabControlSecciones = New System.Windows.Forms.TabControl()
        Me.TabCabecera = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelTextoCabecera = New CapaUtil.PanelTexto()
        Me.TabLineas = New System.Windows.Forms.TabPage()
        Me.FlowLayoutLineas = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelTextoLineas = New CapaUtil.PanelTexto()
        Me.PanelTextoComentario = New CapaUtil.PanelTexto()
        Me.PanelTextoSubLineasAlbaran = New CapaUtil.PanelTexto()
        Me.PanelTextoLineasMenu = New CapaUtil.PanelTexto()
        Me.PanelTextoMenuComent = New CapaUtil.PanelTexto()
        Me.PanelTextoLineasFastFood = New CapaUtil.PanelTexto()
        Me.PanelTextoSuplementos = New CapaUtil.PanelTexto()
        Me.PanelTextoSuplementosComent = New CapaUtil.PanelTexto()
        Me.PanelTextoLotes = New CapaUtil.PanelTexto()
        Me.PanelTextoNSerie = New CapaUtil.PanelTexto()
        Me.PanelTextoPacks = New CapaUtil.PanelTexto()
        Me.PanelTextoSuplementosPacks = New CapaUtil.PanelTexto()
        Me.TabPie = New System.Windows.Forms.TabPage()
        Me.PanelTextoPie = New CapaUtil.PanelTexto()
        Me.TabNivelesImpresion = New System.Windows.Forms.TabPage()
        Me.FlowLayoutLineasNiveles = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelTextoCabeceraNiveles = New CapaUtil.PanelTexto()
        Me.PanelTextoPieNivel = New CapaUtil.PanelTexto()
        Me.NivelesImpresionUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.NivelesImpresionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabOpciones = New System.Windows.Forms.TabPage()
        Me.GroupBoxOpcCocCabecera = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSet1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.FlowLayoutPanelOpcionesCocinaCabeceras = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelTextoComentarioRepeticion = New CapaUtil.PanelTexto()
        Me.PanelTextoTituloAnulaciones = New CapaUtil.PanelTexto()
        Me.PanelTextoTituloCambios = New CapaUtil.PanelTexto()
        Me.PanelTextoTituloReclamacion = New CapaUtil.PanelTexto()
        Me.GroupBoxOpcCocComentSup = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetordenComentSupl = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBoxOpcCocCambios = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetRojoCambios = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBoxOpcCocAnulaciones = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetRojoAnulaciones = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.TabMatrizDeControl = New System.Windows.Forms.TabPage()
        Me.CopiasMatrizEntregaMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.PanelTextoMatrizEntrega = New CapaUtil.PanelTexto()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.OpcionesSerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.SeccionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZDsConfiguracionDisenyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabControlSecciones.SuspendLayout()
        Me.TabCabecera.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabLineas.SuspendLayout()
        Me.FlowLayoutLineas.SuspendLayout()
        Me.TabPie.SuspendLayout()
        Me.TabNivelesImpresion.SuspendLayout()
        Me.FlowLayoutLineasNiveles.SuspendLayout()
        CType(Me.NivelesImpresionUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelesImpresionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabOpciones.SuspendLayout()
        Me.GroupBoxOpcCocCabecera.SuspendLayout()
        CType(Me.UltraOptionSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.SuspendLayout()
        Me.GroupBoxOpcCocComentSup.SuspendLayout()
        CType(Me.UltraOptionSetordenComentSupl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOpcCocCambios.SuspendLayout()
        CType(Me.UltraOptionSetRojoCambios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOpcCocAnulaciones.SuspendLayout()
        CType(Me.UltraOptionSetRojoAnulaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMatrizDeControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'CopiasMatrizEntregaLabel
        '
        Me.CopiasMatrizEntregaLabel.AutoSize = True
        Me.CopiasMatrizEntregaLabel.Location = New System.Drawing.Point(382, 14)
        Me.CopiasMatrizEntregaLabel.Name = "CopiasMatrizEntregaLabel"
        Me.CopiasMatrizEntregaLabel.Size = New System.Drawing.Size(46, 15)
        Me.CopiasMatrizEntregaLabel.TabIndex = 2
        Me.CopiasMatrizEntregaLabel.Text = "Copias"
        '
        'SaltosLogoLabel
        '
        Me.SaltosLogoLabel.AutoSize = True
        Me.SaltosLogoLabel.Location = New System.Drawing.Point(11, 8)
        Me.SaltosLogoLabel.Name = "SaltosLogoLabel"
        Me.SaltosLogoLabel.Size = New System.Drawing.Size(92, 15)
        Me.SaltosLogoLabel.TabIndex = 15
        Me.SaltosLogoLabel.Text = "SALTOS LOGO:"
        '
        'AlturaMMLabel
        '
        Me.AlturaMMLabel.AutoSize = True
        Me.AlturaMMLabel.Location = New System.Drawing.Point(12, 53)
        Me.AlturaMMLabel.Name = "AlturaMMLabel"
        Me.AlturaMMLabel.Size = New System.Drawing.Size(42, 15)
        Me.AlturaMMLabel.TabIndex = 0
        Me.AlturaMMLabel.Text = "FILAS:"
        '
        'EspaciosMargenLabel
        '
        Me.EspaciosMargenLabel.AutoSize = True
        Me.EspaciosMargenLabel.Location = New System.Drawing.Point(13, 53)
        Me.EspaciosMargenLabel.Name = "EspaciosMargenLabel"
        Me.EspaciosMargenLabel.Size = New System.Drawing.Size(143, 15)
        Me.EspaciosMargenLabel.TabIndex = 5
        Me.EspaciosMargenLabel.Text = "ESPACIOS DE MARGEN:"
        '
        'CopiasLabel1
        '
        Me.CopiasLabel1.AutoSize = True
        Me.CopiasLabel1.Location = New System.Drawing.Point(4, 8)
        Me.CopiasLabel1.Name = "CopiasLabel1"
        Me.CopiasLabel1.Size = New System.Drawing.Size(54, 15)
        Me.CopiasLabel1.TabIndex = 3
        Me.CopiasLabel1.Text = "COPIAS:"
        '
        'TextBoxCaracteresAnchura
        '
        Me.TextBoxCaracteresAnchura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCaracteresAnchura.Location = New System.Drawing.Point(198, 5)
        Me.TextBoxCaracteresAnchura.MaxLength = 3
        Me.TextBoxCaracteresAnchura.Name = "TextBoxCaracteresAnchura"
        Me.TextBoxCaracteresAnchura.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxCaracteresAnchura.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControlSecciones, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1000, 750)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.BotonNaranjaProbar)
        Me.Panel2.Controls.Add(Me.TellaNoBotonAyuda)
        Me.Panel2.Controls.Add(Me.ZBotonTecladoTactil)
        Me.Panel2.Controls.Add(Me.ZBotonCargar)
        Me.Panel2.Controls.Add(Me.ZBotonGuardar)
        Me.Panel2.Controls.Add(Me.ZBotonSalir)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(2, 699)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(996, 49)
        Me.Panel2.TabIndex = 0
        '
        'BotonNaranjaProbar
        '
        Me.BotonNaranjaProbar.BackColor = System.Drawing.Color.Transparent
        Me.BotonNaranjaProbar.ConHover = True
        Me.BotonNaranjaProbar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonNaranjaProbar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNaranjaProbar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ConfigImpresion
        Me.BotonNaranjaProbar.Image = Nothing
        Me.BotonNaranjaProbar.Location = New System.Drawing.Point(381, 6)
        Me.BotonNaranjaProbar.Name = "BotonNaranjaProbar"
        Me.BotonNaranjaProbar.Size = New System.Drawing.Size(105, 36)
        Me.BotonNaranjaProbar.TabIndex = 28
        Me.BotonNaranjaProbar.TabStop = False
        Me.BotonNaranjaProbar.Text = "Probar"
        Me.BotonNaranjaProbar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonAyuda
        '
        Me.TellaNoBotonAyuda.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonAyuda.ConHover = True
        Me.TellaNoBotonAyuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonAyuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonAyuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.TellaNoBotonAyuda.Image = Nothing
        Me.TellaNoBotonAyuda.Location = New System.Drawing.Point(160, 6)
        Me.TellaNoBotonAyuda.Name = "TellaNoBotonAyuda"
        Me.TellaNoBotonAyuda.Size = New System.Drawing.Size(105, 36)
        Me.TellaNoBotonAyuda.TabIndex = 27
        Me.TellaNoBotonAyuda.TabStop = False
        Me.TellaNoBotonAyuda.Text = "Ayuda"
        Me.TellaNoBotonAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZBotonTecladoTactil
        '
        Me.ZBotonTecladoTactil.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonTecladoTactil.ConHover = True
        Me.ZBotonTecladoTactil.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonTecladoTactil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonTecladoTactil.Icono = CapaRecursos.BotonNaranja.IconoBoton.ConfigImpresion
        Me.ZBotonTecladoTactil.Image = Nothing
        Me.ZBotonTecladoTactil.Location = New System.Drawing.Point(510, 6)
        Me.ZBotonTecladoTactil.Name = "ZBotonTecladoTactil"
        Me.ZBotonTecladoTactil.Size = New System.Drawing.Size(105, 36)
        Me.ZBotonTecladoTactil.TabIndex = 26
        Me.ZBotonTecladoTactil.TabStop = False
        Me.ZBotonTecladoTactil.Text = "Teclado"
        Me.ZBotonTecladoTactil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZBotonCargar
        '
        Me.ZBotonCargar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCargar.ConHover = True
        Me.ZBotonCargar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCargar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCargar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ConfigImpresion
        Me.ZBotonCargar.Image = Nothing
        Me.ZBotonCargar.Location = New System.Drawing.Point(731, 6)
        Me.ZBotonCargar.Name = "ZBotonCargar"
        Me.ZBotonCargar.Size = New System.Drawing.Size(105, 36)
        Me.ZBotonCargar.TabIndex = 25
        Me.ZBotonCargar.TabStop = False
        Me.ZBotonCargar.Text = "Cargar"
        Me.ZBotonCargar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZBotonGuardar
        '
        Me.ZBotonGuardar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonGuardar.ConHover = True
        Me.ZBotonGuardar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonGuardar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonGuardar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ConfigImpresion
        Me.ZBotonGuardar.Image = Nothing
        Me.ZBotonGuardar.Location = New System.Drawing.Point(868, 6)
        Me.ZBotonGuardar.Name = "ZBotonGuardar"
        Me.ZBotonGuardar.Size = New System.Drawing.Size(105, 36)
        Me.ZBotonGuardar.TabIndex = 24
        Me.ZBotonGuardar.TabStop = False
        Me.ZBotonGuardar.Text = "Guardar"
        Me.ZBotonGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZBotonSalir
        '
        Me.ZBotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonSalir.ConHover = True
        Me.ZBotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ZBotonSalir.Image = Nothing
        Me.ZBotonSalir.Location = New System.Drawing.Point(23, 6)
        Me.ZBotonSalir.Name = "ZBotonSalir"
        Me.ZBotonSalir.Size = New System.Drawing.Size(105, 36)
        Me.ZBotonSalir.TabIndex = 23
        Me.ZBotonSalir.TabStop = False
        Me.ZBotonSalir.Text = "Salir"
        Me.ZBotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.77341!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.73817!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.51561!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.06143!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.91138!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelTitulo, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelNombreDisenyo, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel7, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 4, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(996, 102)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.SaltosLogoTextBox)
        Me.Panel3.Controls.Add(Me.SaltosLogoLabel)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.SaltosInicioTextBox)
        Me.Panel3.Controls.Add(Me.SaltosFinalTextBox)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(443, 22)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(163, 79)
        Me.Panel3.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 15)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "SALTOS FINAL:"
        '
        'SaltosLogoTextBox
        '
        Me.SaltosLogoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "SaltosLogo", True))
        Me.SaltosLogoTextBox.Location = New System.Drawing.Point(111, 5)
        Me.SaltosLogoTextBox.Name = "SaltosLogoTextBox"
        Me.SaltosLogoTextBox.Size = New System.Drawing.Size(35, 21)
        Me.SaltosLogoTextBox.TabIndex = 0
        '
        'OpcionesSerieBindingSource
        '
        Me.OpcionesSerieBindingSource.DataSource = GetType(CapaUtil.zClsImpresion.OpcionesSerie)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "SALTOS INICIO:"
        '
        'SaltosInicioTextBox
        '
        Me.SaltosInicioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "SaltosInicio", True))
        Me.SaltosInicioTextBox.Location = New System.Drawing.Point(111, 28)
        Me.SaltosInicioTextBox.Name = "SaltosInicioTextBox"
        Me.SaltosInicioTextBox.Size = New System.Drawing.Size(35, 21)
        Me.SaltosInicioTextBox.TabIndex = 1
        '
        'SaltosFinalTextBox
        '
        Me.SaltosFinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "SaltosFinal", True))
        Me.SaltosFinalTextBox.Location = New System.Drawing.Point(111, 50)
        Me.SaltosFinalTextBox.Name = "SaltosFinalTextBox"
        Me.SaltosFinalTextBox.Size = New System.Drawing.Size(35, 21)
        Me.SaltosFinalTextBox.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.LabelSecciones)
        Me.Panel4.Controls.Add(Me.AlturaMMLabel)
        Me.Panel4.Controls.Add(Me.SeccionComboBox)
        Me.Panel4.Controls.Add(Me.AlturaMMMaskedTextBox)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(247, 22)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(195, 79)
        Me.Panel4.TabIndex = 1
        '
        'LabelSecciones
        '
        Me.LabelSecciones.AutoSize = True
        Me.LabelSecciones.Location = New System.Drawing.Point(5, 5)
        Me.LabelSecciones.Name = "LabelSecciones"
        Me.LabelSecciones.Size = New System.Drawing.Size(65, 15)
        Me.LabelSecciones.TabIndex = 16
        Me.LabelSecciones.Text = "Secciones"
        '
        'SeccionComboBox
        '
        Me.SeccionComboBox.BackColor = System.Drawing.Color.White
        Me.SeccionComboBox.DataSource = Me.SeccionBindingSource
        Me.SeccionComboBox.DisplayMember = "NombreSeccion"
        Me.SeccionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SeccionComboBox.Location = New System.Drawing.Point(4, 23)
        Me.SeccionComboBox.Name = "SeccionComboBox"
        Me.SeccionComboBox.Size = New System.Drawing.Size(186, 23)
        Me.SeccionComboBox.TabIndex = 0
        Me.SeccionComboBox.TabStop = False
        Me.SeccionComboBox.ValueMember = "codSeccion"
        '
        'SeccionBindingSource
        '
        Me.SeccionBindingSource.DataMember = "Seccion"
        Me.SeccionBindingSource.DataSource = Me.ZDsConfiguracionDisenyo
        '
        'ZDsConfiguracionDisenyo
        '
        Me.ZDsConfiguracionDisenyo.DataSetName = "zDsConfiguracionDisenyo"
        Me.ZDsConfiguracionDisenyo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AlturaMMMaskedTextBox
        '
        Me.AlturaMMMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeccionBindingSource, "AlturaMM", True))
        Me.AlturaMMMaskedTextBox.Location = New System.Drawing.Point(60, 50)
        Me.AlturaMMMaskedTextBox.Mask = "00"
        Me.AlturaMMMaskedTextBox.Name = "AlturaMMMaskedTextBox"
        Me.AlturaMMMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.AlturaMMMaskedTextBox.Size = New System.Drawing.Size(23, 21)
        Me.AlturaMMMaskedTextBox.SkipLiterals = False
        Me.AlturaMMMaskedTextBox.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.EspaciosMargenLabel)
        Me.Panel1.Controls.Add(Me.EspaciosMargenTextBox)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBoxCaracteresAnchura)
        Me.Panel1.Controls.Add(Me.CaracteresExpandidosTextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(1, 22)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(245, 79)
        Me.Panel1.TabIndex = 0
        '
        'EspaciosMargenTextBox
        '
        Me.EspaciosMargenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "EspaciosMargen", True))
        Me.EspaciosMargenTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EspaciosMargenTextBox.Location = New System.Drawing.Point(198, 50)
        Me.EspaciosMargenTextBox.Name = "EspaciosMargenTextBox"
        Me.EspaciosMargenTextBox.Size = New System.Drawing.Size(35, 21)
        Me.EspaciosMargenTextBox.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "CARACTERES EXPANDIDOS:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "CARACTERES ANCHURA:"
        '
        'CaracteresExpandidosTextBox
        '
        Me.CaracteresExpandidosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "CaracteresExpandidos", True))
        Me.CaracteresExpandidosTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaracteresExpandidosTextBox.Location = New System.Drawing.Point(198, 28)
        Me.CaracteresExpandidosTextBox.Name = "CaracteresExpandidosTextBox"
        Me.CaracteresExpandidosTextBox.Size = New System.Drawing.Size(35, 21)
        Me.CaracteresExpandidosTextBox.TabIndex = 1
        '
        'LabelTitulo
        '
        Me.LabelTitulo.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.LabelTitulo, 3)
        Me.LabelTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTitulo.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.LabelTitulo.Location = New System.Drawing.Point(4, 1)
        Me.LabelTitulo.Name = "LabelTitulo"
        Me.LabelTitulo.Size = New System.Drawing.Size(599, 20)
        Me.LabelTitulo.TabIndex = 0
        Me.LabelTitulo.Text = "DISEÑO MATRICIAL"
        Me.LabelTitulo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelNombreDisenyo
        '
        Me.LabelNombreDisenyo.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.LabelNombreDisenyo, 2)
        Me.LabelNombreDisenyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelNombreDisenyo.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.LabelNombreDisenyo.Location = New System.Drawing.Point(610, 1)
        Me.LabelNombreDisenyo.Name = "LabelNombreDisenyo"
        Me.LabelNombreDisenyo.Size = New System.Drawing.Size(382, 20)
        Me.LabelNombreDisenyo.TabIndex = 6
        Me.LabelNombreDisenyo.Text = "NOMBRE DEL DISEÑO:"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.ImprimirLogoCheckBox)
        Me.Panel7.Controls.Add(Me.NoImprimirLineasEnBlancoCheckBox)
        Me.Panel7.Controls.Add(Me.SubstituirCerosXBlancosCheckBox)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel7.Location = New System.Drawing.Point(607, 22)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(228, 79)
        Me.Panel7.TabIndex = 3
        '
        'ImprimirLogoCheckBox
        '
        Me.ImprimirLogoCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ImprimirLogoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OpcionesSerieBindingSource, "ImprimirLogo", True))
        Me.ImprimirLogoCheckBox.Location = New System.Drawing.Point(6, 4)
        Me.ImprimirLogoCheckBox.Name = "ImprimirLogoCheckBox"
        Me.ImprimirLogoCheckBox.Size = New System.Drawing.Size(215, 22)
        Me.ImprimirLogoCheckBox.TabIndex = 0
        Me.ImprimirLogoCheckBox.TabStop = False
        Me.ImprimirLogoCheckBox.Text = "IMPRIMIR LOGO"
        '
        'NoImprimirLineasEnBlancoCheckBox
        '
        Me.NoImprimirLineasEnBlancoCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoImprimirLineasEnBlancoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OpcionesSerieBindingSource, "NoImprimirLineasEnBlanco", True))
        Me.NoImprimirLineasEnBlancoCheckBox.Location = New System.Drawing.Point(6, 28)
        Me.NoImprimirLineasEnBlancoCheckBox.Name = "NoImprimirLineasEnBlancoCheckBox"
        Me.NoImprimirLineasEnBlancoCheckBox.Size = New System.Drawing.Size(215, 21)
        Me.NoImprimirLineasEnBlancoCheckBox.TabIndex = 1
        Me.NoImprimirLineasEnBlancoCheckBox.TabStop = False
        Me.NoImprimirLineasEnBlancoCheckBox.Text = "NO IMPRIMIR LÍNEAS EN BLANCO"
        '
        'SubstituirCerosXBlancosCheckBox
        '
        Me.SubstituirCerosXBlancosCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SubstituirCerosXBlancosCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OpcionesSerieBindingSource, "SubstituirCerosXBlancos", True))
        Me.SubstituirCerosXBlancosCheckBox.Location = New System.Drawing.Point(6, 48)
        Me.SubstituirCerosXBlancosCheckBox.Name = "SubstituirCerosXBlancosCheckBox"
        Me.SubstituirCerosXBlancosCheckBox.Size = New System.Drawing.Size(215, 24)
        Me.SubstituirCerosXBlancosCheckBox.TabIndex = 2
        Me.SubstituirCerosXBlancosCheckBox.TabStop = False
        Me.SubstituirCerosXBlancosCheckBox.Text = "SUSTITUIR 0 POR BLANCOS"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.SlipPrinterCheckBox)
        Me.Panel5.Controls.Add(Me.CopiasLabel1)
        Me.Panel5.Controls.Add(Me.CopiasTextBox)
        Me.Panel5.Controls.Add(Me.LineasPorPaginaTextBox)
        Me.Panel5.Controls.Add(Me.LabelLineasXPagina)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(836, 22)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(159, 79)
        Me.Panel5.TabIndex = 4
        '
        'SlipPrinterCheckBox
        '
        Me.SlipPrinterCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SlipPrinterCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OpcionesSerieBindingSource, "SlipPrinter", True))
        Me.SlipPrinterCheckBox.Location = New System.Drawing.Point(3, 28)
        Me.SlipPrinterCheckBox.Name = "SlipPrinterCheckBox"
        Me.SlipPrinterCheckBox.Size = New System.Drawing.Size(133, 24)
        Me.SlipPrinterCheckBox.TabIndex = 1
        Me.SlipPrinterCheckBox.TabStop = False
        Me.SlipPrinterCheckBox.Text = "SLIP PRINTER"
        '
        'CopiasTextBox
        '
        Me.CopiasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "Copias", True))
        Me.CopiasTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopiasTextBox.Location = New System.Drawing.Point(111, 5)
        Me.CopiasTextBox.Name = "CopiasTextBox"
        Me.CopiasTextBox.Size = New System.Drawing.Size(35, 21)
        Me.CopiasTextBox.TabIndex = 0
        '
        'LineasPorPaginaTextBox
        '
        Me.LineasPorPaginaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "LineasPorPagina", True))
        Me.LineasPorPaginaTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineasPorPaginaTextBox.Location = New System.Drawing.Point(111, 52)
        Me.LineasPorPaginaTextBox.Name = "LineasPorPaginaTextBox"
        Me.LineasPorPaginaTextBox.Size = New System.Drawing.Size(35, 21)
        Me.LineasPorPaginaTextBox.TabIndex = 2
        Me.LineasPorPaginaTextBox.Visible = False
        '
        'LabelLineasXPagina
        '
        Me.LabelLineasXPagina.AutoSize = True
        Me.LabelLineasXPagina.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLineasXPagina.Location = New System.Drawing.Point(4, 55)
        Me.LabelLineasXPagina.Name = "LabelLineasXPagina"
        Me.LabelLineasXPagina.Size = New System.Drawing.Size(97, 15)
        Me.LabelLineasXPagina.TabIndex = 4
        Me.LabelLineasXPagina.Text = "LINEAS PÁGINA:"
        Me.LabelLineasXPagina.Visible = False
        '
        'TabControlSecciones
        '
        Me.TabControlSecciones.Controls.Add(Me.TabCabecera)
        Me.TabControlSecciones.Controls.Add(Me.TabLineas)
        Me.TabControlSecciones.Controls.Add(Me.TabPie)
        Me.TabControlSecciones.Controls.Add(Me.TabNivelesImpresion)
        Me.TabControlSecciones.Controls.Add(Me.TabOpciones)
        Me.TabControlSecciones.Controls.Add(Me.TabMatrizDeControl)
        Me.TabControlSecciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlSecciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlSecciones.Location = New System.Drawing.Point(5, 109)
        Me.TabControlSecciones.Name = "TabControlSecciones"
        Me.TabControlSecciones.SelectedIndex = 0
        Me.TabControlSecciones.Size = New System.Drawing.Size(990, 585)
        Me.TabControlSecciones.TabIndex = 0
        Me.TabControlSecciones.TabStop = False
        '
        'TabCabecera
        '
        Me.TabCabecera.AutoScroll = True
        Me.TabCabecera.BackColor = System.Drawing.Color.Transparent
        Me.TabCabecera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabCabecera.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabCabecera.Location = New System.Drawing.Point(4, 24)
        Me.TabCabecera.Name = "TabCabecera"
        Me.TabCabecera.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCabecera.Size = New System.Drawing.Size(982, 557)
        Me.TabCabecera.TabIndex = 0
        Me.TabCabecera.Text = "Cabecera"
        Me.TabCabecera.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelTextoCabecera)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(205, 6)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(568, 51)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'PanelTextoCabecera
        '
        Me.PanelTextoCabecera.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoCabecera.Location = New System.Drawing.Point(3, 2)
        Me.PanelTextoCabecera.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoCabecera.Name = "PanelTextoCabecera"
        Me.PanelTextoCabecera.NombreCDS = Nothing
        Me.PanelTextoCabecera.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoCabecera.TabIndex = 0
        Me.PanelTextoCabecera.TabStop = False
        Me.PanelTextoCabecera.zAutoCentrado = True
        Me.PanelTextoCabecera.zCaracteres = 40
        Me.PanelTextoCabecera.zCaracteresExpandida = 16
        Me.PanelTextoCabecera.zCodSeccion = 1
        Me.PanelTextoCabecera.zFilas = 1
        Me.PanelTextoCabecera.zFormCamposAsociados = Nothing
        Me.PanelTextoCabecera.zNombreSeccion = "Cabecera"
        '
        'TabLineas
        '
        Me.TabLineas.AutoScroll = True
        Me.TabLineas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabLineas.Controls.Add(Me.FlowLayoutLineas)
        Me.TabLineas.Location = New System.Drawing.Point(4, 24)
        Me.TabLineas.Name = "TabLineas"
        Me.TabLineas.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLineas.Size = New System.Drawing.Size(982, 557)
        Me.TabLineas.TabIndex = 1
        Me.TabLineas.Text = "Líneas"
        Me.TabLineas.UseVisualStyleBackColor = True
        '
        'FlowLayoutLineas
        '
        Me.FlowLayoutLineas.AutoSize = True
        Me.FlowLayoutLineas.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoLineas)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoComentario)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoSubLineasAlbaran)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoLineasMenu)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoMenuComent)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoLineasFastFood)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoSuplementos)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoSuplementosComent)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoLotes)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoNSerie)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoPacks)
        Me.FlowLayoutLineas.Controls.Add(Me.PanelTextoSuplementosPacks)
        Me.FlowLayoutLineas.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutLineas.Location = New System.Drawing.Point(148, 5)
        Me.FlowLayoutLineas.Name = "FlowLayoutLineas"
        Me.FlowLayoutLineas.Size = New System.Drawing.Size(568, 708)
        Me.FlowLayoutLineas.TabIndex = 5
        '
        'PanelTextoLineas
        '
        Me.PanelTextoLineas.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoLineas.Location = New System.Drawing.Point(3, 10)
        Me.PanelTextoLineas.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoLineas.Name = "PanelTextoLineas"
        Me.PanelTextoLineas.NombreCDS = Nothing
        Me.PanelTextoLineas.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoLineas.TabIndex = 0
        Me.PanelTextoLineas.TabStop = False
        Me.PanelTextoLineas.zAutoCentrado = False
        Me.PanelTextoLineas.zCaracteres = 40
        Me.PanelTextoLineas.zCaracteresExpandida = 16
        Me.PanelTextoLineas.zCodSeccion = 11
        Me.PanelTextoLineas.zFilas = 1
        Me.PanelTextoLineas.zFormCamposAsociados = Nothing
        Me.PanelTextoLineas.zNombreSeccion = "Líneas"
        '
        'PanelTextoComentario
        '
        Me.PanelTextoComentario.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoComentario.Location = New System.Drawing.Point(3, 69)
        Me.PanelTextoComentario.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoComentario.Name = "PanelTextoComentario"
        Me.PanelTextoComentario.NombreCDS = Nothing
        Me.PanelTextoComentario.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoComentario.TabIndex = 4
        Me.PanelTextoComentario.TabStop = False
        Me.PanelTextoComentario.zAutoCentrado = True
        Me.PanelTextoComentario.zCaracteres = 40
        Me.PanelTextoComentario.zCaracteresExpandida = 16
        Me.PanelTextoComentario.zCodSeccion = 15
        Me.PanelTextoComentario.zFilas = 1
        Me.PanelTextoComentario.zFormCamposAsociados = Nothing
        Me.PanelTextoComentario.zNombreSeccion = "Comentarios"
        '
        'PanelTextoSubLineasAlbaran
        '
        Me.PanelTextoSubLineasAlbaran.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoSubLineasAlbaran.Location = New System.Drawing.Point(3, 128)
        Me.PanelTextoSubLineasAlbaran.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoSubLineasAlbaran.Name = "PanelTextoSubLineasAlbaran"
        Me.PanelTextoSubLineasAlbaran.NombreCDS = Nothing
        Me.PanelTextoSubLineasAlbaran.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoSubLineasAlbaran.TabIndex = 5
        Me.PanelTextoSubLineasAlbaran.TabStop = False
        Me.PanelTextoSubLineasAlbaran.zAutoCentrado = False
        Me.PanelTextoSubLineasAlbaran.zCaracteres = 40
        Me.PanelTextoSubLineasAlbaran.zCaracteresExpandida = 16
        Me.PanelTextoSubLineasAlbaran.zCodSeccion = 16
        Me.PanelTextoSubLineasAlbaran.zFilas = 1
        Me.PanelTextoSubLineasAlbaran.zFormCamposAsociados = Nothing
        Me.PanelTextoSubLineasAlbaran.zNombreSeccion = "Líneas de  Detalle Albarán"
        '
        'PanelTextoLineasMenu
        '
        Me.PanelTextoLineasMenu.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoLineasMenu.Location = New System.Drawing.Point(3, 187)
        Me.PanelTextoLineasMenu.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoLineasMenu.Name = "PanelTextoLineasMenu"
        Me.PanelTextoLineasMenu.NombreCDS = Nothing
        Me.PanelTextoLineasMenu.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoLineasMenu.TabIndex = 1
        Me.PanelTextoLineasMenu.TabStop = False
        Me.PanelTextoLineasMenu.zAutoCentrado = False
        Me.PanelTextoLineasMenu.zCaracteres = 40
        Me.PanelTextoLineasMenu.zCaracteresExpandida = 16
        Me.PanelTextoLineasMenu.zCodSeccion = 12
        Me.PanelTextoLineasMenu.zFilas = 1
        Me.PanelTextoLineasMenu.zFormCamposAsociados = Nothing
        Me.PanelTextoLineasMenu.zNombreSeccion = "Líneas Menú"
        '
        'PanelTextoMenuComent
        '
        Me.PanelTextoMenuComent.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoMenuComent.Location = New System.Drawing.Point(3, 246)
        Me.PanelTextoMenuComent.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoMenuComent.Name = "PanelTextoMenuComent"
        Me.PanelTextoMenuComent.NombreCDS = Nothing
        Me.PanelTextoMenuComent.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoMenuComent.TabIndex = 6
        Me.PanelTextoMenuComent.TabStop = False
        Me.PanelTextoMenuComent.zAutoCentrado = True
        Me.PanelTextoMenuComent.zCaracteres = 40
        Me.PanelTextoMenuComent.zCaracteresExpandida = 16
        Me.PanelTextoMenuComent.zCodSeccion = 17
        Me.PanelTextoMenuComent.zFilas = 1
        Me.PanelTextoMenuComent.zFormCamposAsociados = Nothing
        Me.PanelTextoMenuComent.zNombreSeccion = "Comentarios Menú"
        '
        'PanelTextoLineasFastFood
        '
        Me.PanelTextoLineasFastFood.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoLineasFastFood.Location = New System.Drawing.Point(3, 305)
        Me.PanelTextoLineasFastFood.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoLineasFastFood.Name = "PanelTextoLineasFastFood"
        Me.PanelTextoLineasFastFood.NombreCDS = Nothing
        Me.PanelTextoLineasFastFood.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoLineasFastFood.TabIndex = 2
        Me.PanelTextoLineasFastFood.TabStop = False
        Me.PanelTextoLineasFastFood.zAutoCentrado = False
        Me.PanelTextoLineasFastFood.zCaracteres = 40
        Me.PanelTextoLineasFastFood.zCaracteresExpandida = 16
        Me.PanelTextoLineasFastFood.zCodSeccion = 13
        Me.PanelTextoLineasFastFood.zFilas = 1
        Me.PanelTextoLineasFastFood.zFormCamposAsociados = Nothing
        Me.PanelTextoLineasFastFood.zNombreSeccion = "Lineas Fast-Food"
        '
        'PanelTextoSuplementos
        '
        Me.PanelTextoSuplementos.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoSuplementos.Location = New System.Drawing.Point(3, 364)
        Me.PanelTextoSuplementos.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoSuplementos.Name = "PanelTextoSuplementos"
        Me.PanelTextoSuplementos.NombreCDS = Nothing
        Me.PanelTextoSuplementos.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoSuplementos.TabIndex = 3
        Me.PanelTextoSuplementos.TabStop = False
        Me.PanelTextoSuplementos.zAutoCentrado = False
        Me.PanelTextoSuplementos.zCaracteres = 40
        Me.PanelTextoSuplementos.zCaracteresExpandida = 16
        Me.PanelTextoSuplementos.zCodSeccion = 14
        Me.PanelTextoSuplementos.zFilas = 1
        Me.PanelTextoSuplementos.zFormCamposAsociados = Nothing
        Me.PanelTextoSuplementos.zNombreSeccion = "Suplementos"
        '
        'PanelTextoSuplementosComent
        '
        Me.PanelTextoSuplementosComent.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoSuplementosComent.Location = New System.Drawing.Point(3, 423)
        Me.PanelTextoSuplementosComent.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoSuplementosComent.Name = "PanelTextoSuplementosComent"
        Me.PanelTextoSuplementosComent.NombreCDS = Nothing
        Me.PanelTextoSuplementosComent.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoSuplementosComent.TabIndex = 7
        Me.PanelTextoSuplementosComent.TabStop = False
        Me.PanelTextoSuplementosComent.zAutoCentrado = True
        Me.PanelTextoSuplementosComent.zCaracteres = 40
        Me.PanelTextoSuplementosComent.zCaracteresExpandida = 16
        Me.PanelTextoSuplementosComent.zCodSeccion = 18
        Me.PanelTextoSuplementosComent.zFilas = 1
        Me.PanelTextoSuplementosComent.zFormCamposAsociados = Nothing
        Me.PanelTextoSuplementosComent.zNombreSeccion = "Comentarios Suplementos"
        '
        'PanelTextoLotes
        '
        Me.PanelTextoLotes.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoLotes.Location = New System.Drawing.Point(3, 482)
        Me.PanelTextoLotes.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoLotes.Name = "PanelTextoLotes"
        Me.PanelTextoLotes.NombreCDS = Nothing
        Me.PanelTextoLotes.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoLotes.TabIndex = 8
        Me.PanelTextoLotes.TabStop = False
        Me.PanelTextoLotes.zAutoCentrado = True
        Me.PanelTextoLotes.zCaracteres = 40
        Me.PanelTextoLotes.zCaracteresExpandida = 16
        Me.PanelTextoLotes.zCodSeccion = 19
        Me.PanelTextoLotes.zFilas = 1
        Me.PanelTextoLotes.zFormCamposAsociados = Nothing
        Me.PanelTextoLotes.zNombreSeccion = "Líneas de Lotes"
        '
        'PanelTextoNSerie
        '
        Me.PanelTextoNSerie.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoNSerie.Location = New System.Drawing.Point(3, 541)
        Me.PanelTextoNSerie.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoNSerie.Name = "PanelTextoNSerie"
        Me.PanelTextoNSerie.NombreCDS = Nothing
        Me.PanelTextoNSerie.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoNSerie.TabIndex = 9
        Me.PanelTextoNSerie.TabStop = False
        Me.PanelTextoNSerie.zAutoCentrado = True
        Me.PanelTextoNSerie.zCaracteres = 40
        Me.PanelTextoNSerie.zCaracteresExpandida = 16
        Me.PanelTextoNSerie.zCodSeccion = 20
        Me.PanelTextoNSerie.zFilas = 1
        Me.PanelTextoNSerie.zFormCamposAsociados = Nothing
        Me.PanelTextoNSerie.zNombreSeccion = "Líneas de Número de Serie"
        '
        'PanelTextoPacks
        '
        Me.PanelTextoPacks.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoPacks.Location = New System.Drawing.Point(3, 600)
        Me.PanelTextoPacks.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoPacks.Name = "PanelTextoPacks"
        Me.PanelTextoPacks.NombreCDS = Nothing
        Me.PanelTextoPacks.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoPacks.TabIndex = 10
        Me.PanelTextoPacks.TabStop = False
        Me.PanelTextoPacks.zAutoCentrado = True
        Me.PanelTextoPacks.zCaracteres = 40
        Me.PanelTextoPacks.zCaracteresExpandida = 16
        Me.PanelTextoPacks.zCodSeccion = 10
        Me.PanelTextoPacks.zFilas = 1
        Me.PanelTextoPacks.zFormCamposAsociados = Nothing
        Me.PanelTextoPacks.zNombreSeccion = "Líneas de Packs"
        '
        'PanelTextoSuplementosPacks
        '
        Me.PanelTextoSuplementosPacks.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoSuplementosPacks.Location = New System.Drawing.Point(3, 659)
        Me.PanelTextoSuplementosPacks.Margin = New System.Windows.Forms.Padding(3, 10, 3, 2)
        Me.PanelTextoSuplementosPacks.Name = "PanelTextoSuplementosPacks"
        Me.PanelTextoSuplementosPacks.NombreCDS = Nothing
        Me.PanelTextoSuplementosPacks.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoSuplementosPacks.TabIndex = 11
        Me.PanelTextoSuplementosPacks.TabStop = False
        Me.PanelTextoSuplementosPacks.zAutoCentrado = True
        Me.PanelTextoSuplementosPacks.zCaracteres = 40
        Me.PanelTextoSuplementosPacks.zCaracteresExpandida = 16
        Me.PanelTextoSuplementosPacks.zCodSeccion = 9
        Me.PanelTextoSuplementosPacks.zFilas = 1
        Me.PanelTextoSuplementosPacks.zFormCamposAsociados = Nothing
        Me.PanelTextoSuplementosPacks.zNombreSeccion = "Suplementos de pack"
        '
        'TabPie
        '
        Me.TabPie.AutoScroll = True
        Me.TabPie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPie.Controls.Add(Me.PanelTextoPie)
        Me.TabPie.Location = New System.Drawing.Point(4, 24)
        Me.TabPie.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPie.Name = "TabPie"
        Me.TabPie.Size = New System.Drawing.Size(982, 557)
        Me.TabPie.TabIndex = 2
        Me.TabPie.Text = "Pie"
        Me.TabPie.UseVisualStyleBackColor = True
        '
        'PanelTextoPie
        '
        Me.PanelTextoPie.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoPie.Location = New System.Drawing.Point(209, 10)
        Me.PanelTextoPie.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoPie.Name = "PanelTextoPie"
        Me.PanelTextoPie.NombreCDS = Nothing
        Me.PanelTextoPie.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoPie.TabIndex = 0
        Me.PanelTextoPie.TabStop = False
        Me.PanelTextoPie.zAutoCentrado = True
        Me.PanelTextoPie.zCaracteres = 40
        Me.PanelTextoPie.zCaracteresExpandida = 16
        Me.PanelTextoPie.zCodSeccion = 21
        Me.PanelTextoPie.zFilas = 1
        Me.PanelTextoPie.zFormCamposAsociados = Nothing
        Me.PanelTextoPie.zNombreSeccion = "Pie"
        '
        'TabNivelesImpresion
        '
        Me.TabNivelesImpresion.AutoScroll = True
        Me.TabNivelesImpresion.Controls.Add(Me.FlowLayoutLineasNiveles)
        Me.TabNivelesImpresion.Controls.Add(Me.NivelesImpresionUltraGrid)
        Me.TabNivelesImpresion.Location = New System.Drawing.Point(4, 24)
        Me.TabNivelesImpresion.Name = "TabNivelesImpresion"
        Me.TabNivelesImpresion.Padding = New System.Windows.Forms.Padding(3)
        Me.TabNivelesImpresion.Size = New System.Drawing.Size(982, 557)
        Me.TabNivelesImpresion.TabIndex = 5
        Me.TabNivelesImpresion.Text = "Niveles Impresión"
        Me.TabNivelesImpresion.UseVisualStyleBackColor = True
        '
        'FlowLayoutLineasNiveles
        '
        Me.FlowLayoutLineasNiveles.AutoSize = True
        Me.FlowLayoutLineasNiveles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutLineasNiveles.Controls.Add(Me.PanelTextoCabeceraNiveles)
        Me.FlowLayoutLineasNiveles.Controls.Add(Me.PanelTextoPieNivel)
        Me.FlowLayoutLineasNiveles.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutLineasNiveles.Location = New System.Drawing.Point(198, 242)
        Me.FlowLayoutLineasNiveles.Name = "FlowLayoutLineasNiveles"
        Me.FlowLayoutLineasNiveles.Size = New System.Drawing.Size(566, 106)
        Me.FlowLayoutLineasNiveles.TabIndex = 6
        '
        'PanelTextoCabeceraNiveles
        '
        Me.PanelTextoCabeceraNiveles.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoCabeceraNiveles.Location = New System.Drawing.Point(2, 3)
        Me.PanelTextoCabeceraNiveles.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelTextoCabeceraNiveles.Name = "PanelTextoCabeceraNiveles"
        Me.PanelTextoCabeceraNiveles.NombreCDS = Nothing
        Me.PanelTextoCabeceraNiveles.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoCabeceraNiveles.TabIndex = 4
        Me.PanelTextoCabeceraNiveles.TabStop = False
        Me.PanelTextoCabeceraNiveles.zAutoCentrado = True
        Me.PanelTextoCabeceraNiveles.zCaracteres = 40
        Me.PanelTextoCabeceraNiveles.zCaracteresExpandida = 16
        Me.PanelTextoCabeceraNiveles.zCodSeccion = 31
        Me.PanelTextoCabeceraNiveles.zFilas = 1
        Me.PanelTextoCabeceraNiveles.zFormCamposAsociados = Nothing
        Me.PanelTextoCabeceraNiveles.zNombreSeccion = "Cabecera Nivel"
        '
        'PanelTextoPieNivel
        '
        Me.PanelTextoPieNivel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoPieNivel.Location = New System.Drawing.Point(2, 56)
        Me.PanelTextoPieNivel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelTextoPieNivel.Name = "PanelTextoPieNivel"
        Me.PanelTextoPieNivel.NombreCDS = Nothing
        Me.PanelTextoPieNivel.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoPieNivel.TabIndex = 5
        Me.PanelTextoPieNivel.TabStop = False
        Me.PanelTextoPieNivel.zAutoCentrado = True
        Me.PanelTextoPieNivel.zCaracteres = 40
        Me.PanelTextoPieNivel.zCaracteresExpandida = 16
        Me.PanelTextoPieNivel.zCodSeccion = 32
        Me.PanelTextoPieNivel.zFilas = 1
        Me.PanelTextoPieNivel.zFormCamposAsociados = Nothing
        Me.PanelTextoPieNivel.zNombreSeccion = "Pie de Nivel"
        '
        'NivelesImpresionUltraGrid
        '
        Me.NivelesImpresionUltraGrid.DataSource = Me.NivelesImpresionBindingSource
        Me.NivelesImpresionUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn3.AutoEdit = False
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.Caption = "Nivel"
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.MaxLength = 40
        UltraGridColumn3.Width = 40
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.MaxLength = 30
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(302, 0)
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn2})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand1.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.NivelesImpresionUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFixed
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.NivelesImpresionUltraGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NivelesImpresionUltraGrid.Location = New System.Drawing.Point(304, 11)
        Me.NivelesImpresionUltraGrid.Name = "NivelesImpresionUltraGrid"
        Me.NivelesImpresionUltraGrid.Size = New System.Drawing.Size(339, 204)
        Me.NivelesImpresionUltraGrid.TabIndex = 3
        Me.NivelesImpresionUltraGrid.TabStop = False
        '
        'NivelesImpresionBindingSource
        '
        Me.NivelesImpresionBindingSource.DataMember = "NivelesImpresion"
        Me.NivelesImpresionBindingSource.DataSource = Me.ZDsConfiguracionDisenyo
        '
        'TabOpciones
        '
        Me.TabOpciones.AutoScroll = True
        Me.TabOpciones.Controls.Add(Me.GroupBoxOpcCocCabecera)
        Me.TabOpciones.Controls.Add(Me.FlowLayoutPanelOpcionesCocinaCabeceras)
        Me.TabOpciones.Controls.Add(Me.GroupBoxOpcCocComentSup)
        Me.TabOpciones.Controls.Add(Me.GroupBoxOpcCocCambios)
        Me.TabOpciones.Controls.Add(Me.GroupBoxOpcCocAnulaciones)
        Me.TabOpciones.Location = New System.Drawing.Point(4, 24)
        Me.TabOpciones.Name = "TabOpciones"
        Me.TabOpciones.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOpciones.Size = New System.Drawing.Size(982, 557)
        Me.TabOpciones.TabIndex = 4
        Me.TabOpciones.Text = "Opciones"
        Me.TabOpciones.UseVisualStyleBackColor = True
        '
        'GroupBoxOpcCocCabecera
        '
        Me.GroupBoxOpcCocCabecera.Controls.Add(Me.UltraOptionSet1)
        Me.GroupBoxOpcCocCabecera.Location = New System.Drawing.Point(90, 22)
        Me.GroupBoxOpcCocCabecera.Name = "GroupBoxOpcCocCabecera"
        Me.GroupBoxOpcCocCabecera.Size = New System.Drawing.Size(167, 83)
        Me.GroupBoxOpcCocCabecera.TabIndex = 5
        Me.GroupBoxOpcCocCabecera.TabStop = False
        Me.GroupBoxOpcCocCabecera.Text = "Imprimir Cabecera"
        '
        'UltraOptionSet1
        '
        Me.UltraOptionSet1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSet1.CheckedIndex = 0
        Me.UltraOptionSet1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OpcionesSerieBindingSource, "EfectuarCabecera", True))
        Me.UltraOptionSet1.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance10.BackColor = System.Drawing.Color.White
        Me.UltraOptionSet1.ItemAppearance = Appearance10
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Por Comanda"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Por Nivel"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "Por Línea"
        Me.UltraOptionSet1.Items.Add(ValueListItem1)
        Me.UltraOptionSet1.Items.Add(ValueListItem2)
        Me.UltraOptionSet1.Items.Add(ValueListItem3)
        Me.UltraOptionSet1.ItemSpacingVertical = 5
        Me.UltraOptionSet1.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSet1.Name = "UltraOptionSet1"
        Me.UltraOptionSet1.Size = New System.Drawing.Size(161, 63)
        Me.UltraOptionSet1.TabIndex = 4
        Me.UltraOptionSet1.TabStop = False
        Me.UltraOptionSet1.Text = "Por Comanda"
        '
        'FlowLayoutPanelOpcionesCocinaCabeceras
        '
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.AutoSize = True
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Controls.Add(Me.PanelTextoComentarioRepeticion)
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Controls.Add(Me.PanelTextoTituloAnulaciones)
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Controls.Add(Me.PanelTextoTituloCambios)
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Controls.Add(Me.PanelTextoTituloReclamacion)
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Location = New System.Drawing.Point(204, 154)
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Name = "FlowLayoutPanelOpcionesCocinaCabeceras"
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.Size = New System.Drawing.Size(568, 204)
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.TabIndex = 6
        '
        'PanelTextoComentarioRepeticion
        '
        Me.PanelTextoComentarioRepeticion.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoComentarioRepeticion.Location = New System.Drawing.Point(3, 2)
        Me.PanelTextoComentarioRepeticion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoComentarioRepeticion.Name = "PanelTextoComentarioRepeticion"
        Me.PanelTextoComentarioRepeticion.NombreCDS = Nothing
        Me.PanelTextoComentarioRepeticion.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoComentarioRepeticion.TabIndex = 0
        Me.PanelTextoComentarioRepeticion.TabStop = False
        Me.PanelTextoComentarioRepeticion.zAutoCentrado = True
        Me.PanelTextoComentarioRepeticion.zCaracteres = 40
        Me.PanelTextoComentarioRepeticion.zCaracteresExpandida = 16
        Me.PanelTextoComentarioRepeticion.zCodSeccion = 4
        Me.PanelTextoComentarioRepeticion.zFilas = 1
        Me.PanelTextoComentarioRepeticion.zFormCamposAsociados = Nothing
        Me.PanelTextoComentarioRepeticion.zNombreSeccion = "Comentario Repetición"
        '
        'PanelTextoTituloAnulaciones
        '
        Me.PanelTextoTituloAnulaciones.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoTituloAnulaciones.Location = New System.Drawing.Point(3, 53)
        Me.PanelTextoTituloAnulaciones.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoTituloAnulaciones.Name = "PanelTextoTituloAnulaciones"
        Me.PanelTextoTituloAnulaciones.NombreCDS = Nothing
        Me.PanelTextoTituloAnulaciones.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoTituloAnulaciones.TabIndex = 1
        Me.PanelTextoTituloAnulaciones.TabStop = False
        Me.PanelTextoTituloAnulaciones.zAutoCentrado = True
        Me.PanelTextoTituloAnulaciones.zCaracteres = 40
        Me.PanelTextoTituloAnulaciones.zCaracteresExpandida = 16
        Me.PanelTextoTituloAnulaciones.zCodSeccion = 2
        Me.PanelTextoTituloAnulaciones.zFilas = 1
        Me.PanelTextoTituloAnulaciones.zFormCamposAsociados = Nothing
        Me.PanelTextoTituloAnulaciones.zNombreSeccion = "Título Cabecera Anulaciones"
        '
        'PanelTextoTituloCambios
        '
        Me.PanelTextoTituloCambios.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoTituloCambios.Location = New System.Drawing.Point(3, 104)
        Me.PanelTextoTituloCambios.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoTituloCambios.Name = "PanelTextoTituloCambios"
        Me.PanelTextoTituloCambios.NombreCDS = Nothing
        Me.PanelTextoTituloCambios.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoTituloCambios.TabIndex = 2
        Me.PanelTextoTituloCambios.TabStop = False
        Me.PanelTextoTituloCambios.zAutoCentrado = True
        Me.PanelTextoTituloCambios.zCaracteres = 40
        Me.PanelTextoTituloCambios.zCaracteresExpandida = 16
        Me.PanelTextoTituloCambios.zCodSeccion = 3
        Me.PanelTextoTituloCambios.zFilas = 1
        Me.PanelTextoTituloCambios.zFormCamposAsociados = Nothing
        Me.PanelTextoTituloCambios.zNombreSeccion = "Título Cabecera Cambios"
        '
        'PanelTextoTituloReclamacion
        '
        Me.PanelTextoTituloReclamacion.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoTituloReclamacion.Location = New System.Drawing.Point(3, 155)
        Me.PanelTextoTituloReclamacion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoTituloReclamacion.Name = "PanelTextoTituloReclamacion"
        Me.PanelTextoTituloReclamacion.NombreCDS = Nothing
        Me.PanelTextoTituloReclamacion.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoTituloReclamacion.TabIndex = 3
        Me.PanelTextoTituloReclamacion.TabStop = False
        Me.PanelTextoTituloReclamacion.zAutoCentrado = True
        Me.PanelTextoTituloReclamacion.zCaracteres = 40
        Me.PanelTextoTituloReclamacion.zCaracteresExpandida = 16
        Me.PanelTextoTituloReclamacion.zCodSeccion = 5
        Me.PanelTextoTituloReclamacion.zFilas = 1
        Me.PanelTextoTituloReclamacion.zFormCamposAsociados = Nothing
        Me.PanelTextoTituloReclamacion.zNombreSeccion = "Título Cabecera Reclamación"
        '
        'GroupBoxOpcCocComentSup
        '
        Me.GroupBoxOpcCocComentSup.Controls.Add(Me.UltraOptionSetordenComentSupl)
        Me.GroupBoxOpcCocComentSup.Location = New System.Drawing.Point(667, 22)
        Me.GroupBoxOpcCocComentSup.Name = "GroupBoxOpcCocComentSup"
        Me.GroupBoxOpcCocComentSup.Size = New System.Drawing.Size(234, 63)
        Me.GroupBoxOpcCocComentSup.TabIndex = 5
        Me.GroupBoxOpcCocComentSup.TabStop = False
        Me.GroupBoxOpcCocComentSup.Text = "Orden Comentarios/Suplementos"
        '
        'UltraOptionSetordenComentSupl
        '
        Me.UltraOptionSetordenComentSupl.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetordenComentSupl.CheckedIndex = 0
        Me.UltraOptionSetordenComentSupl.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OpcionesSerieBindingSource, "CocOrdenPrimeroComentarios", True))
        Me.UltraOptionSetordenComentSupl.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance61.BackColor = System.Drawing.Color.White
        Me.UltraOptionSetordenComentSupl.ItemAppearance = Appearance61
        ValueListItem4.DataValue = True
        ValueListItem4.DisplayText = "Imprimir Primero Comentarios"
        ValueListItem5.DataValue = False
        ValueListItem5.DisplayText = "Imprimir Primero Suplementos"
        Me.UltraOptionSetordenComentSupl.Items.Add(ValueListItem4)
        Me.UltraOptionSetordenComentSupl.Items.Add(ValueListItem5)
        Me.UltraOptionSetordenComentSupl.ItemSpacingVertical = 5
        Me.UltraOptionSetordenComentSupl.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetordenComentSupl.Name = "UltraOptionSetordenComentSupl"
        Me.UltraOptionSetordenComentSupl.Size = New System.Drawing.Size(228, 43)
        Me.UltraOptionSetordenComentSupl.TabIndex = 4
        Me.UltraOptionSetordenComentSupl.TabStop = False
        Me.UltraOptionSetordenComentSupl.Text = "Imprimir Primero Comentarios"
        '
        'GroupBoxOpcCocCambios
        '
        Me.GroupBoxOpcCocCambios.Controls.Add(Me.UltraOptionSetRojoCambios)
        Me.GroupBoxOpcCocCambios.Location = New System.Drawing.Point(473, 22)
        Me.GroupBoxOpcCocCambios.Name = "GroupBoxOpcCocCambios"
        Me.GroupBoxOpcCocCambios.Size = New System.Drawing.Size(167, 107)
        Me.GroupBoxOpcCocCambios.TabIndex = 5
        Me.GroupBoxOpcCocCambios.TabStop = False
        Me.GroupBoxOpcCocCambios.Text = "Cambios"
        '
        'UltraOptionSetRojoCambios
        '
        Me.UltraOptionSetRojoCambios.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetRojoCambios.CheckedIndex = 0
        Me.UltraOptionSetRojoCambios.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OpcionesSerieBindingSource, "CocZonaColorRojoCambiosDis", True))
        Me.UltraOptionSetRojoCambios.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance11.BackColor = System.Drawing.Color.White
        Me.UltraOptionSetRojoCambios.ItemAppearance = Appearance11
        ValueListItem6.DataValue = CType(0, Short)
        ValueListItem6.DisplayText = "Según Diseño"
        ValueListItem7.DataValue = CType(1, Short)
        ValueListItem7.DisplayText = "Cabecera Rojo"
        ValueListItem8.DataValue = CType(2, Short)
        ValueListItem8.DisplayText = "Líneas Rojo"
        ValueListItem9.DataValue = CType(3, Short)
        ValueListItem9.DisplayText = "Cabecera y Líneas Rojo"
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem6)
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem7)
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem8)
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem9)
        Me.UltraOptionSetRojoCambios.ItemSpacingVertical = 5
        Me.UltraOptionSetRojoCambios.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetRojoCambios.Name = "UltraOptionSetRojoCambios"
        Me.UltraOptionSetRojoCambios.Size = New System.Drawing.Size(161, 87)
        Me.UltraOptionSetRojoCambios.TabIndex = 4
        Me.UltraOptionSetRojoCambios.TabStop = False
        Me.UltraOptionSetRojoCambios.Text = "Según Diseño"
        '
        'GroupBoxOpcCocAnulaciones
        '
        Me.GroupBoxOpcCocAnulaciones.Controls.Add(Me.UltraOptionSetRojoAnulaciones)
        Me.GroupBoxOpcCocAnulaciones.Location = New System.Drawing.Point(280, 22)
        Me.GroupBoxOpcCocAnulaciones.Name = "GroupBoxOpcCocAnulaciones"
        Me.GroupBoxOpcCocAnulaciones.Size = New System.Drawing.Size(167, 107)
        Me.GroupBoxOpcCocAnulaciones.TabIndex = 3
        Me.GroupBoxOpcCocAnulaciones.TabStop = False
        Me.GroupBoxOpcCocAnulaciones.Text = "Anulaciones"
        '
        'UltraOptionSetRojoAnulaciones
        '
        Me.UltraOptionSetRojoAnulaciones.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetRojoAnulaciones.CheckedIndex = 0
        Me.UltraOptionSetRojoAnulaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OpcionesSerieBindingSource, "CocZonaColorRojoAnulacionesDis", True))
        Me.UltraOptionSetRojoAnulaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance40.BackColor = System.Drawing.Color.White
        Me.UltraOptionSetRojoAnulaciones.ItemAppearance = Appearance40
        ValueListItem10.DataValue = CType(0, Short)
        ValueListItem10.DisplayText = "Según Diseño"
        ValueListItem11.DataValue = CType(1, Short)
        ValueListItem11.DisplayText = "Cabecera Rojo"
        ValueListItem12.DataValue = CType(2, Short)
        ValueListItem12.DisplayText = "Líneas Rojo"
        ValueListItem13.DataValue = CType(3, Short)
        ValueListItem13.DisplayText = "Cabecera y Líneas Rojo"
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem10)
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem11)
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem12)
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem13)
        Me.UltraOptionSetRojoAnulaciones.ItemSpacingVertical = 5
        Me.UltraOptionSetRojoAnulaciones.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetRojoAnulaciones.Name = "UltraOptionSetRojoAnulaciones"
        Me.UltraOptionSetRojoAnulaciones.Size = New System.Drawing.Size(161, 87)
        Me.UltraOptionSetRojoAnulaciones.TabIndex = 4
        Me.UltraOptionSetRojoAnulaciones.TabStop = False
        Me.UltraOptionSetRojoAnulaciones.Text = "Según Diseño"
        '
        'TabMatrizDeControl
        '
        Me.TabMatrizDeControl.Controls.Add(Me.CopiasMatrizEntregaLabel)
        Me.TabMatrizDeControl.Controls.Add(Me.CopiasMatrizEntregaMaskedTextBox)
        Me.TabMatrizDeControl.Controls.Add(Me.PanelTextoMatrizEntrega)
        Me.TabMatrizDeControl.Location = New System.Drawing.Point(4, 24)
        Me.TabMatrizDeControl.Name = "TabMatrizDeControl"
        Me.TabMatrizDeControl.Size = New System.Drawing.Size(982, 557)
        Me.TabMatrizDeControl.TabIndex = 6
        Me.TabMatrizDeControl.Text = "Matriz de Entrega"
        Me.TabMatrizDeControl.UseVisualStyleBackColor = True
        '
        'CopiasMatrizEntregaMaskedTextBox
        '
        Me.CopiasMatrizEntregaMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcionesSerieBindingSource, "CopiasMatrizEntrega", True))
        Me.CopiasMatrizEntregaMaskedTextBox.Location = New System.Drawing.Point(434, 11)
        Me.CopiasMatrizEntregaMaskedTextBox.Mask = "00"
        Me.CopiasMatrizEntregaMaskedTextBox.Name = "CopiasMatrizEntregaMaskedTextBox"
        Me.CopiasMatrizEntregaMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.CopiasMatrizEntregaMaskedTextBox.Size = New System.Drawing.Size(31, 21)
        Me.CopiasMatrizEntregaMaskedTextBox.TabIndex = 0
        '
        'PanelTextoMatrizEntrega
        '
        Me.PanelTextoMatrizEntrega.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTextoMatrizEntrega.Location = New System.Drawing.Point(194, 40)
        Me.PanelTextoMatrizEntrega.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelTextoMatrizEntrega.Name = "PanelTextoMatrizEntrega"
        Me.PanelTextoMatrizEntrega.NombreCDS = Nothing
        Me.PanelTextoMatrizEntrega.Size = New System.Drawing.Size(562, 47)
        Me.PanelTextoMatrizEntrega.TabIndex = 1
        Me.PanelTextoMatrizEntrega.TabStop = False
        Me.PanelTextoMatrizEntrega.zAutoCentrado = True
        Me.PanelTextoMatrizEntrega.zCaracteres = 40
        Me.PanelTextoMatrizEntrega.zCaracteresExpandida = 16
        Me.PanelTextoMatrizEntrega.zCodSeccion = 40
        Me.PanelTextoMatrizEntrega.zFilas = 1
        Me.PanelTextoMatrizEntrega.zFormCamposAsociados = Nothing
        Me.PanelTextoMatrizEntrega.zNombreSeccion = "Matriz de Entrega"
        '
        'FormDisenyoTickets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1000, 750)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1000, 736)
        Me.Name = "FormDisenyoTickets"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diseñador de Formularios"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.OpcionesSerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.SeccionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZDsConfiguracionDisenyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabControlSecciones.ResumeLayout(False)
        Me.TabCabecera.ResumeLayout(False)
        Me.TabCabecera.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TabLineas.ResumeLayout(False)
        Me.TabLineas.PerformLayout()
        Me.FlowLayoutLineas.ResumeLayout(False)
        Me.TabPie.ResumeLayout(False)
        Me.TabNivelesImpresion.ResumeLayout(False)
        Me.TabNivelesImpresion.PerformLayout()
        Me.FlowLayoutLineasNiveles.ResumeLayout(False)
        CType(Me.NivelesImpresionUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelesImpresionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabOpciones.ResumeLayout(False)
        Me.TabOpciones.PerformLayout()
        Me.GroupBoxOpcCocCabecera.ResumeLayout(False)
        CType(Me.UltraOptionSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanelOpcionesCocinaCabeceras.ResumeLayout(False)
        Me.GroupBoxOpcCocComentSup.ResumeLayout(False)
        CType(Me.UltraOptionSetordenComentSupl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOpcCocCambios.ResumeLayout(False)
        CType(Me.UltraOptionSetRojoCambios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOpcCocAnulaciones.ResumeLayout(False)
        CType(Me.UltraOptionSetRojoAnulaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMatrizDeControl.ResumeLayout(False)
        Me.TabMatrizDeControl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxCaracteresAnchura As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelTitulo As System.Windows.Forms.Label
    Friend WithEvents LabelNombreDisenyo As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControlSecciones As System.Windows.Forms.TabControl
    Friend WithEvents TabCabecera As System.Windows.Forms.TabPage
    Friend WithEvents TabLineas As System.Windows.Forms.TabPage
    Friend WithEvents TabPie As System.Windows.Forms.TabPage
    Friend WithEvents ZDsConfiguracionDisenyo As CapaUtil.zDsConfiguracionDisenyo
    Friend WithEvents SeccionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SeccionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlturaMMMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PanelTextoCabecera As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoPie As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoLineas As CapaUtil.PanelTexto
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelLineasXPagina As System.Windows.Forms.Label
    Friend WithEvents OpcionesSerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaracteresExpandidosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CopiasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EspaciosMargenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImprimirLogoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NoImprimirLineasEnBlancoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaltosFinalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaltosInicioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaltosLogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubstituirCerosXBlancosCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LineasPorPaginaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SlipPrinterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PanelTextoLineasMenu As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoComentario As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoSuplementos As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoLineasFastFood As CapaUtil.PanelTexto
    Friend WithEvents FlowLayoutLineas As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TabOpciones As System.Windows.Forms.TabPage
    Friend WithEvents TabNivelesImpresion As System.Windows.Forms.TabPage
    Friend WithEvents ZBotonCargar As CapaRecursos.BotonNaranja
    Friend WithEvents ZBotonGuardar As CapaRecursos.BotonNaranja
    Friend WithEvents ZBotonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents NivelesImpresionUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents NivelesImpresionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelTextoCabeceraNiveles As CapaUtil.PanelTexto
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ZBotonTecladoTactil As CapaRecursos.BotonNaranja
    Friend WithEvents PanelTextoPieNivel As CapaUtil.PanelTexto
    Friend WithEvents FlowLayoutLineasNiveles As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelTextoSubLineasAlbaran As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoMenuComent As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoSuplementosComent As CapaUtil.PanelTexto
    Friend WithEvents GroupBoxOpcCocAnulaciones As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetRojoAnulaciones As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBoxOpcCocCambios As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetRojoCambios As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupBoxOpcCocComentSup As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetordenComentSupl As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents FlowLayoutPanelOpcionesCocinaCabeceras As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelTextoComentarioRepeticion As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoTituloAnulaciones As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoTituloCambios As CapaUtil.PanelTexto
    Friend WithEvents GroupBoxOpcCocCabecera As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSet1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents PanelTextoTituloReclamacion As CapaUtil.PanelTexto
    Friend WithEvents TellaNoBotonAyuda As CapaRecursos.BotonNaranja
    Friend WithEvents TabMatrizDeControl As System.Windows.Forms.TabPage
    Friend WithEvents PanelTextoMatrizEntrega As CapaUtil.PanelTexto
    Friend WithEvents CopiasLabel1 As System.Windows.Forms.Label
    Friend WithEvents EspaciosMargenLabel As System.Windows.Forms.Label
    Friend WithEvents SaltosLogoLabel As System.Windows.Forms.Label
    Friend WithEvents AlturaMMLabel As System.Windows.Forms.Label
    Friend WithEvents CopiasMatrizEntregaMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CopiasMatrizEntregaLabel As System.Windows.Forms.Label
    Friend WithEvents PanelTextoLotes As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoNSerie As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoPacks As CapaUtil.PanelTexto
    Friend WithEvents PanelTextoSuplementosPacks As CapaUtil.PanelTexto
    Friend WithEvents BotonNaranjaProbar As CapaRecursos.BotonNaranja
    Friend WithEvents LabelSecciones As System.Windows.Forms.Label
End Class
