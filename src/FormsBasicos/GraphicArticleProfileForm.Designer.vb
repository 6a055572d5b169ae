<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphicArticleProfileForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ApplyToRowButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ApplyToColumnButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackgroundColorButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TextColorButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InsertItemsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteItemsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ApplyTemplateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.DeleteDepartmentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ItemOptionsPanel = New System.Windows.Forms.Panel()
        Me.ItemEditPanel = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GetTemplateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TemplatePreview = New CapaUtil.zPLU()
        Me.ProfilePanel = New System.Windows.Forms.Panel()
        Me.ProfileCodeLabel = New System.Windows.Forms.Label()
        Me.ProfileDescriptionLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadSaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CurrentPluPanel = New System.Windows.Forms.Panel()
        Me.CurrentPlu = New CapaUtil.zPLU()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SelectionPanel = New System.Windows.Forms.Panel()
        Me.AutoPositionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AutoPositionPanel = New System.Windows.Forms.Panel()
        Me.ReorderGroupBox = New System.Windows.Forms.GroupBox()
        Me.ReorderTypePanel = New System.Windows.Forms.Panel()
        Me.ReorderTypeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.SelectionGroupPanel = New System.Windows.Forms.Panel()
        Me.MainPluContainer = New CapaUtil.zContenedorPLUs()
        Me.Departamentos = New CapaUtil.zContenedorPLUs()
        Me.InsertionPluContainer = New CapaUtil.zContenedorPLUs()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.ItemOptionsPanel.SuspendLayout()
        Me.ItemEditPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ProfilePanel.SuspendLayout()
        Me.CurrentPluPanel.SuspendLayout()
        Me.SelectionPanel.SuspendLayout()
        Me.AutoPositionPanel.SuspendLayout()
        Me.ReorderGroupBox.SuspendLayout()
        Me.ReorderTypePanel.SuspendLayout()
        CType(Me.ReorderTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectionGroupPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.ProfilePanel)
        Me.PanelPpal.Controls.Add(Me.MainPluContainer)
        Me.PanelPpal.Controls.Add(Me.Departamentos)
        Me.PanelPpal.Controls.Add(Me.ItemEditPanel)
        Me.PanelPpal.Controls.Add(Me.InsertionPluContainer)
        Me.PanelPpal.Controls.Add(Me.ItemOptionsPanel)
        Me.PanelPpal.Controls.Add(Me.SelectionGroupPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(838, 714)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance26
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(240, 7)
        Me.ExitButton.Name = "TellaNoBotonSalirCancelar"
        Me.ExitButton.PressedAppearance = Appearance26
        Me.ExitButton.Size = New System.Drawing.Size(110, 29)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ApplyToRowButton
        '
        Me.ApplyToRowButton.Appearance = Appearance27
        Me.ApplyToRowButton.BackColor = System.Drawing.Color.Transparent
        Me.ApplyToRowButton.ConHover = True
        Me.ApplyToRowButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ApplyToRowButton.Enabled = False
        Me.ApplyToRowButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ApplyToRowButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyToRowButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ApplyToRowButton.Image = Nothing
        Me.ApplyToRowButton.Location = New System.Drawing.Point(197, 125)
        Me.ApplyToRowButton.Name = "TellaNoBotonAplicarAFila"
        Me.ApplyToRowButton.PressedAppearance = Appearance27
        Me.ApplyToRowButton.Size = New System.Drawing.Size(153, 45)
        Me.ApplyToRowButton.TabIndex = 6
        Me.ApplyToRowButton.Text = "Aplicar a Fila"
        Me.ApplyToRowButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ApplyToRowButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ApplyToColumnButton
        '
        Me.ApplyToColumnButton.Appearance = Appearance28
        Me.ApplyToColumnButton.BackColor = System.Drawing.Color.Transparent
        Me.ApplyToColumnButton.ConHover = True
        Me.ApplyToColumnButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ApplyToColumnButton.Enabled = False
        Me.ApplyToColumnButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ApplyToColumnButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyToColumnButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ApplyToColumnButton.Image = Nothing
        Me.ApplyToColumnButton.Location = New System.Drawing.Point(197, 182)
        Me.ApplyToColumnButton.Name = "TellaNoBotonAplicarAColumna"
        Me.ApplyToColumnButton.PressedAppearance = Appearance28
        Me.ApplyToColumnButton.Size = New System.Drawing.Size(153, 45)
        Me.ApplyToColumnButton.TabIndex = 7
        Me.ApplyToColumnButton.Text = "Aplicar a Columna"
        Me.ApplyToColumnButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ApplyToColumnButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BackgroundColorButton
        '
        Me.BackgroundColorButton.Appearance = Appearance29
        Me.BackgroundColorButton.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundColorButton.ConHover = True
        Me.BackgroundColorButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackgroundColorButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BackgroundColorButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackgroundColorButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BackgroundColorButton.Image = Nothing
        Me.BackgroundColorButton.Location = New System.Drawing.Point(17, 156)
        Me.BackgroundColorButton.Name = "TellaNoBotonColorFondo"
        Me.BackgroundColorButton.PressedAppearance = Appearance29
        Me.BackgroundColorButton.Size = New System.Drawing.Size(132, 42)
        Me.BackgroundColorButton.TabIndex = 8
        Me.BackgroundColorButton.Text = "Color Fondo"
        Me.BackgroundColorButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackgroundColorButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TextColorButton
        '
        Me.TextColorButton.Appearance = Appearance30
        Me.TextColorButton.BackColor = System.Drawing.Color.Transparent
        Me.TextColorButton.ConHover = True
        Me.TextColorButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TextColorButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.TextColorButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextColorButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.TextColorButton.Image = Nothing
        Me.TextColorButton.Location = New System.Drawing.Point(17, 108)
        Me.TextColorButton.Name = "TellaNoBotonColorLetra"
        Me.TextColorButton.PressedAppearance = Appearance30
        Me.TextColorButton.Size = New System.Drawing.Size(132, 42)
        Me.TextColorButton.TabIndex = 9
        Me.TextColorButton.Text = "Color Letra"
        Me.TextColorButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextColorButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InsertItemsButton
        '
        Me.InsertItemsButton.Appearance = Appearance31
        Me.InsertItemsButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertItemsButton.ConHover = True
        Me.InsertItemsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InsertItemsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.InsertItemsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertItemsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.InsertItemsButton.Image = Nothing
        Me.InsertItemsButton.Location = New System.Drawing.Point(15, 55)
        Me.InsertItemsButton.Name = "TellaNoBotonInsertarPLUs"
        Me.InsertItemsButton.PressedAppearance = Appearance31
        Me.InsertItemsButton.Size = New System.Drawing.Size(204, 45)
        Me.InsertItemsButton.TabIndex = 10
        Me.InsertItemsButton.Text = "Insertar Artículos"
        Me.InsertItemsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertItemsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteItemsButton
        '
        Me.DeleteItemsButton.Appearance = Appearance32
        Me.DeleteItemsButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteItemsButton.ConHover = True
        Me.DeleteItemsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteItemsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.DeleteItemsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteItemsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeleteItemsButton.Image = Nothing
        Me.DeleteItemsButton.Location = New System.Drawing.Point(15, 173)
        Me.DeleteItemsButton.Name = "TellaNoBotonBorrarArtículo"
        Me.DeleteItemsButton.PressedAppearance = Appearance32
        Me.DeleteItemsButton.Size = New System.Drawing.Size(204, 45)
        Me.DeleteItemsButton.TabIndex = 11
        Me.DeleteItemsButton.Text = "Borrar Artículo"
        Me.DeleteItemsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteItemsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ApplyTemplateButton
        '
        Me.ApplyTemplateButton.Appearance = Appearance38
        Me.ApplyTemplateButton.BackColor = System.Drawing.Color.Transparent
        Me.ApplyTemplateButton.ConHover = True
        Me.ApplyTemplateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ApplyTemplateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ApplyTemplateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyTemplateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ApplyTemplateButton.Image = Nothing
        Me.ApplyTemplateButton.Location = New System.Drawing.Point(197, 11)
        Me.ApplyTemplateButton.Name = "TellaNoBotonAplicarPlantilla"
        Me.ApplyTemplateButton.PressedAppearance = Appearance38
        Me.ApplyTemplateButton.Size = New System.Drawing.Size(153, 45)
        Me.ApplyTemplateButton.TabIndex = 15
        Me.ApplyTemplateButton.Text = "Aplicar Plantilla"
        Me.ApplyTemplateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ApplyTemplateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteDepartmentButton
        '
        Me.DeleteDepartmentButton.Appearance = Appearance33
        Me.DeleteDepartmentButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteDepartmentButton.ConHover = True
        Me.DeleteDepartmentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteDepartmentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.DeleteDepartmentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteDepartmentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeleteDepartmentButton.Image = Nothing
        Me.DeleteDepartmentButton.Location = New System.Drawing.Point(15, 114)
        Me.DeleteDepartmentButton.Name = "TellaNoBotonBorrarDepartamento"
        Me.DeleteDepartmentButton.PressedAppearance = Appearance33
        Me.DeleteDepartmentButton.Size = New System.Drawing.Size(204, 45)
        Me.DeleteDepartmentButton.TabIndex = 18
        Me.DeleteDepartmentButton.Text = "Borrar Departamento"
        Me.DeleteDepartmentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteDepartmentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ItemOptionsPanel
        '
        Me.ItemOptionsPanel.BackColor = System.Drawing.Color.White
        Me.ItemOptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemOptionsPanel.Controls.Add(Me.InsertItemsButton)
        Me.ItemOptionsPanel.Controls.Add(Me.DeleteDepartmentButton)
        Me.ItemOptionsPanel.Controls.Add(Me.DeleteItemsButton)
        Me.ItemOptionsPanel.Location = New System.Drawing.Point(6, 53)
        Me.ItemOptionsPanel.Name = "PanelOpcionesArticulos"
        Me.ItemOptionsPanel.Size = New System.Drawing.Size(234, 274)
        Me.ItemOptionsPanel.TabIndex = 19
        '
        'ItemEditPanel
        '
        Me.ItemEditPanel.BackColor = System.Drawing.Color.White
        Me.ItemEditPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemEditPanel.Controls.Add(Me.Panel1)
        Me.ItemEditPanel.Location = New System.Drawing.Point(246, 53)
        Me.ItemEditPanel.Name = "PanelEdicionArticulos"
        Me.ItemEditPanel.Size = New System.Drawing.Size(448, 274)
        Me.ItemEditPanel.TabIndex = 21
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GetTemplateButton)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ApplyTemplateButton)
        Me.Panel1.Controls.Add(Me.ApplyToColumnButton)
        Me.Panel1.Controls.Add(Me.ApplyToRowButton)
        Me.Panel1.Location = New System.Drawing.Point(42, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 241)
        Me.Panel1.TabIndex = 23
        '
        'GetTemplateButton
        '
        Me.GetTemplateButton.Appearance = Appearance34
        Me.GetTemplateButton.BackColor = System.Drawing.Color.Transparent
        Me.GetTemplateButton.ConHover = True
        Me.GetTemplateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GetTemplateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.GetTemplateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTemplateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.GetTemplateButton.Image = Nothing
        Me.GetTemplateButton.Location = New System.Drawing.Point(197, 68)
        Me.GetTemplateButton.Name = "TellaNoBotonObtenerPlantillla"
        Me.GetTemplateButton.PressedAppearance = Appearance34
        Me.GetTemplateButton.Size = New System.Drawing.Size(153, 45)
        Me.GetTemplateButton.TabIndex = 23
        Me.GetTemplateButton.Text = "Obtener Plantilla"
        Me.GetTemplateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GetTemplateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TemplatePreview)
        Me.GroupBox1.Controls.Add(Me.TextColorButton)
        Me.GroupBox1.Controls.Add(Me.BackgroundColorButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 215)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Plantilla"
        '
        'TemplatePreview
        '
        Me.TemplatePreview.AltoImagen = 65
        Me.TemplatePreview.AnchoImagen = 65
        Me.TemplatePreview.Codigo = ""
        Me.TemplatePreview.ColorBorde = System.Drawing.Color.Black
        Me.TemplatePreview.ColorDegradado = False
        Me.TemplatePreview.ColorFondo = System.Drawing.Color.Green
        Me.TemplatePreview.ColorFondoOle = 16777215
        Me.TemplatePreview.ColorLetra = System.Drawing.Color.White
        Me.TemplatePreview.ColorLetraOle = 0
        Me.TemplatePreview.ColorSubtitulo = System.Drawing.Color.Black
        Me.TemplatePreview.Deshabilitado = False
        Me.TemplatePreview.Enabled = False
        Me.TemplatePreview.IndiceEnContenedor = -1
        Me.TemplatePreview.Location = New System.Drawing.Point(51, 19)
        Me.TemplatePreview.Name = "ZPLUPlantilla"
        Me.TemplatePreview.RadioImgPorcentaje = 0
        Me.TemplatePreview.Size = New System.Drawing.Size(65, 65)
        Me.TemplatePreview.Subtitulo = False
        Me.TemplatePreview.TabIndex = 0
        Me.TemplatePreview.TabStop = False
        Me.TemplatePreview.TamanyoBorde = 1
        Me.TemplatePreview.TextoLinea1 = "Desc1"
        Me.TemplatePreview.TextoLinea2 = "Desc2"
        Me.TemplatePreview.TextoLinea3 = "Desc3"
        Me.TemplatePreview.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'ProfilePanel
        '
        Me.ProfilePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfilePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfilePanel.Controls.Add(Me.ProfileCodeLabel)
        Me.ProfilePanel.Controls.Add(Me.ProfileDescriptionLabel)
        Me.ProfilePanel.Controls.Add(Me.Label1)
        Me.ProfilePanel.Location = New System.Drawing.Point(6, 6)
        Me.ProfilePanel.Name = "PanelPerfil"
        Me.ProfilePanel.Size = New System.Drawing.Size(830, 42)
        Me.ProfilePanel.TabIndex = 24
        '
        'ProfileCodeLabel
        '
        Me.ProfileCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileCodeLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeLabel.Location = New System.Drawing.Point(64, 9)
        Me.ProfileCodeLabel.Name = "LabelCodigoPerfil"
        Me.ProfileCodeLabel.Size = New System.Drawing.Size(57, 22)
        Me.ProfileCodeLabel.TabIndex = 19
        Me.ProfileCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProfileDescriptionLabel
        '
        Me.ProfileDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileDescriptionLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileDescriptionLabel.Location = New System.Drawing.Point(127, 9)
        Me.ProfileDescriptionLabel.Name = "LabelDescripcionPerfil"
        Me.ProfileDescriptionLabel.Size = New System.Drawing.Size(342, 22)
        Me.ProfileDescriptionLabel.TabIndex = 1
        Me.ProfileDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Perfil"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance35
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(6, 7)
        Me.HelpButton.Name = "TellaNoBotonAyuda"
        Me.HelpButton.PressedAppearance = Appearance35
        Me.HelpButton.Size = New System.Drawing.Size(110, 29)
        Me.HelpButton.TabIndex = 20
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'LoadSaveButton
        '
        Me.LoadSaveButton.Appearance = Appearance36
        Me.LoadSaveButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadSaveButton.ConHover = True
        Me.LoadSaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadSaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadSaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadSaveButton.Image = Nothing
        Me.LoadSaveButton.Location = New System.Drawing.Point(123, 7)
        Me.LoadSaveButton.Name = "TellaNoBotonCargarGuardar"
        Me.LoadSaveButton.PressedAppearance = Appearance36
        Me.LoadSaveButton.Size = New System.Drawing.Size(110, 29)
        Me.LoadSaveButton.TabIndex = 18
        Me.LoadSaveButton.Text = "Cargar"
        Me.LoadSaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadSaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CurrentPluPanel
        '
        Me.CurrentPluPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CurrentPluPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentPluPanel.Controls.Add(Me.CurrentPlu)
        Me.CurrentPluPanel.Location = New System.Drawing.Point(14, 29)
        Me.CurrentPluPanel.Name = "PanePLUActual"
        Me.CurrentPluPanel.Size = New System.Drawing.Size(79, 90)
        Me.CurrentPluPanel.TabIndex = 28
        '
        'CurrentPlu
        '
        Me.CurrentPlu.AltoImagen = 70
        Me.CurrentPlu.AnchoImagen = 70
        Me.CurrentPlu.Codigo = ""
        Me.CurrentPlu.ColorBorde = System.Drawing.Color.Black
        Me.CurrentPlu.ColorDegradado = False
        Me.CurrentPlu.ColorFondo = System.Drawing.Color.Green
        Me.CurrentPlu.ColorFondoOle = 16777215
        Me.CurrentPlu.ColorLetra = System.Drawing.Color.White
        Me.CurrentPlu.ColorLetraOle = 0
        Me.CurrentPlu.ColorSubtitulo = System.Drawing.Color.Black
        Me.CurrentPlu.Deshabilitado = False
        Me.CurrentPlu.Enabled = False
        Me.CurrentPlu.IndiceEnContenedor = -1
        Me.CurrentPlu.Location = New System.Drawing.Point(3, 3)
        Me.CurrentPlu.Name = "ZPLUSeleccionado"
        Me.CurrentPlu.RadioImgPorcentaje = 0
        Me.CurrentPlu.Size = New System.Drawing.Size(70, 70)
        Me.CurrentPlu.Subtitulo = False
        Me.CurrentPlu.TabIndex = 0
        Me.CurrentPlu.TabStop = False
        Me.CurrentPlu.TamanyoBorde = 1
        Me.CurrentPlu.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Selección"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelectionPanel
        '
        Me.SelectionPanel.BackColor = System.Drawing.Color.White
        Me.SelectionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionPanel.Controls.Add(Me.Label2)
        Me.SelectionPanel.Controls.Add(Me.CurrentPluPanel)
        Me.SelectionPanel.Location = New System.Drawing.Point(6, 19)
        Me.SelectionPanel.Name = "PanelSeleccionActual"
        Me.SelectionPanel.Size = New System.Drawing.Size(108, 124)
        Me.SelectionPanel.TabIndex = 32
        '
        'AutoPositionButton
        '
        Me.AutoPositionButton.Appearance = Appearance37
        Me.AutoPositionButton.BackColor = System.Drawing.Color.Transparent
        Me.AutoPositionButton.ConHover = True
        Me.AutoPositionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AutoPositionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.AutoPositionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPositionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AutoPositionButton.Image = Nothing
        Me.AutoPositionButton.Location = New System.Drawing.Point(8, 6)
        Me.AutoPositionButton.Name = "TellaNoBotonPosicionAutomatica"
        Me.AutoPositionButton.PressedAppearance = Appearance37
        Me.AutoPositionButton.Size = New System.Drawing.Size(89, 45)
        Me.AutoPositionButton.TabIndex = 29
        Me.AutoPositionButton.Text = "Posición" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Automática"
        Me.AutoPositionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoPositionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AutoPositionPanel
        '
        Me.AutoPositionPanel.BackColor = System.Drawing.Color.White
        Me.AutoPositionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutoPositionPanel.Controls.Add(Me.AutoPositionButton)
        Me.AutoPositionPanel.Location = New System.Drawing.Point(7, 150)
        Me.AutoPositionPanel.Name = "PanelPosicionAutiomatica"
        Me.AutoPositionPanel.Size = New System.Drawing.Size(107, 59)
        Me.AutoPositionPanel.TabIndex = 36
        '
        'ReorderGroupBox
        '
        Me.ReorderGroupBox.BackColor = System.Drawing.Color.White
        Me.ReorderGroupBox.Controls.Add(Me.ReorderTypePanel)
        Me.ReorderGroupBox.Controls.Add(Me.SelectionPanel)
        Me.ReorderGroupBox.Controls.Add(Me.AutoPositionPanel)
        Me.ReorderGroupBox.Location = New System.Drawing.Point(5, 26)
        Me.ReorderGroupBox.Name = "GroupBoxSeleccion"
        Me.ReorderGroupBox.Size = New System.Drawing.Size(123, 220)
        Me.ReorderGroupBox.TabIndex = 33
        Me.ReorderGroupBox.TabStop = False
        Me.ReorderGroupBox.Text = "Reordenación"
        '
        'ReorderTypePanel
        '
        Me.ReorderTypePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReorderTypePanel.Controls.Add(Me.ReorderTypeOptions)
        Me.ReorderTypePanel.Location = New System.Drawing.Point(6, 150)
        Me.ReorderTypePanel.Name = "PanelTipoReordenacion"
        Me.ReorderTypePanel.Size = New System.Drawing.Size(107, 59)
        Me.ReorderTypePanel.TabIndex = 34
        '
        'ReorderTypeOptions
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ReorderTypeOptions.Appearance = Appearance1
        Me.ReorderTypeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ReorderTypeOptions.CheckedIndex = 0
        Me.ReorderTypeOptions.FlatMode = True
        Me.ReorderTypeOptions.ItemAppearance = Appearance42
        ValueListItem0.DataValue = True
        ValueListItem0.DisplayText = "Intercambiar"
        ValueListItem1.DataValue = False
        ValueListItem1.DisplayText = "Mover"
        Me.ReorderTypeOptions.Items.Add(ValueListItem0)
        Me.ReorderTypeOptions.Items.Add(ValueListItem1)
        Me.ReorderTypeOptions.ItemSpacingHorizontal = 5
        Me.ReorderTypeOptions.ItemSpacingVertical = 10
        Me.ReorderTypeOptions.Location = New System.Drawing.Point(7, 3)
        Me.ReorderTypeOptions.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.ReorderTypeOptions.Name = "UltraOptionReordenacionIntercambiar"
        Me.ReorderTypeOptions.Size = New System.Drawing.Size(99, 51)
        Me.ReorderTypeOptions.TabIndex = 33
        Me.ReorderTypeOptions.Text = "Intercambiar"
        Me.ReorderTypeOptions.TextIndentation = 5
        '
        'SelectionGroupPanel
        '
        Me.SelectionGroupPanel.BackColor = System.Drawing.Color.White
        Me.SelectionGroupPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionGroupPanel.Controls.Add(Me.ReorderGroupBox)
        Me.SelectionGroupPanel.Location = New System.Drawing.Point(702, 53)
        Me.SelectionGroupPanel.Name = "PanelSeleccion"
        Me.SelectionGroupPanel.Size = New System.Drawing.Size(134, 274)
        Me.SelectionGroupPanel.TabIndex = 36
        '
        'MainPluContainer
        '
        Me.MainPluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainPluContainer.BorderColor = System.Drawing.Color.Black
        Me.MainPluContainer.BorderRadius = 0
        Me.MainPluContainer.BorderSize = 1
        Me.MainPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.MainPluContainer.ColorDegradadoPLUs = False
        Me.MainPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.MainPluContainer.ImagenPluHeight = 75
        Me.MainPluContainer.ImagenPluWidth = 75
        Me.MainPluContainer.Location = New System.Drawing.Point(257, 337)
        Me.MainPluContainer.MargenHor = 5
        Me.MainPluContainer.MargenVer = 5
        Me.MainPluContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.MainPluContainer.Multipagina = False
        Me.MainPluContainer.Name = "PLUs"
        Me.MainPluContainer.Pagina = 0
        Me.MainPluContainer.PlusConSubtitulo = False
        Me.MainPluContainer.RadioImgPorcentaje = 0
        Me.MainPluContainer.SeparacionMinimaHor = 3
        Me.MainPluContainer.SeparacionMinimaVer = 3
        Me.MainPluContainer.Size = New System.Drawing.Size(572, 376)
        Me.MainPluContainer.TabIndex = 0
        Me.MainPluContainer.TabStop = False
        Me.MainPluContainer.TamanyoBordePLUs = 1
        Me.MainPluContainer.Text = "ZContenedorPLUs1"
        Me.MainPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.MainPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'Departamentos
        '
        Me.Departamentos.BackColorInterior = System.Drawing.Color.Teal
        Me.Departamentos.BorderColor = System.Drawing.Color.Black
        Me.Departamentos.BorderRadius = 0
        Me.Departamentos.BorderSize = 1
        Me.Departamentos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Departamentos.ColorBordePLUs = System.Drawing.Color.Black
        Me.Departamentos.ColorDegradadoPLUs = False
        Me.Departamentos.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.Departamentos.ImagenPluHeight = 75
        Me.Departamentos.ImagenPluWidth = 75
        Me.Departamentos.Location = New System.Drawing.Point(6, 337)
        Me.Departamentos.MargenHor = 5
        Me.Departamentos.MargenVer = 5
        Me.Departamentos.Margin = New System.Windows.Forms.Padding(2)
        Me.Departamentos.Multipagina = False
        Me.Departamentos.Name = "Departamentos"
        Me.Departamentos.Pagina = 0
        Me.Departamentos.PlusConSubtitulo = False
        Me.Departamentos.RadioImgPorcentaje = 0
        Me.Departamentos.SeparacionMinimaHor = 3
        Me.Departamentos.SeparacionMinimaVer = 3
        Me.Departamentos.Size = New System.Drawing.Size(245, 376)
        Me.Departamentos.TabIndex = 0
        Me.Departamentos.TabStop = False
        Me.Departamentos.TamanyoBordePLUs = 1
        Me.Departamentos.Text = "ZContenedorPLUs1"
        Me.Departamentos.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.Departamentos.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'InsertionPluContainer
        '
        Me.InsertionPluContainer.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.InsertionPluContainer.BackColorInterior = System.Drawing.Color.DarkGoldenrod
        Me.InsertionPluContainer.BorderColor = System.Drawing.Color.Black
        Me.InsertionPluContainer.BorderRadius = 0
        Me.InsertionPluContainer.BorderSize = 1
        Me.InsertionPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InsertionPluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.InsertionPluContainer.ColorDegradadoPLUs = False
        Me.InsertionPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.InsertionPluContainer.ImagenPluHeight = 52
        Me.InsertionPluContainer.ImagenPluWidth = 52
        Me.InsertionPluContainer.Location = New System.Drawing.Point(248, 53)
        Me.InsertionPluContainer.MargenHor = 5
        Me.InsertionPluContainer.MargenVer = 5
        Me.InsertionPluContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.InsertionPluContainer.Multipagina = False
        Me.InsertionPluContainer.Name = "PLUsInsercion"
        Me.InsertionPluContainer.Pagina = 0
        Me.InsertionPluContainer.PlusConSubtitulo = False
        Me.InsertionPluContainer.RadioImgPorcentaje = 0
        Me.InsertionPluContainer.SeparacionMinimaHor = 3
        Me.InsertionPluContainer.SeparacionMinimaVer = 3
        Me.InsertionPluContainer.Size = New System.Drawing.Size(450, 274)
        Me.InsertionPluContainer.TabIndex = 0
        Me.InsertionPluContainer.TabStop = False
        Me.InsertionPluContainer.TamanyoBordePLUs = 1
        Me.InsertionPluContainer.Text = "ZContenedorPLUs1"
        Me.InsertionPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.InsertionPluContainer.Visible = False
        Me.InsertionPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel2.Controls.Add(Me.HelpButton)
        Me.Panel2.Controls.Add(Me.ExitButton)
        Me.Panel2.Controls.Add(Me.LoadSaveButton)
        Me.Panel2.Location = New System.Drawing.Point(479, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(356, 42)
        Me.Panel2.TabIndex = 37
        '
        'GraphicArticleProfileForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(838, 714)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(850, 750)
        Me.MinimumSize = New System.Drawing.Size(850, 750)
        Me.Name = "FormPerfilesArticulosGraficos"
        Me.ShowInTaskbar = False
        Me.Text = "PERFIL DE ARTÍCULOS GRÁFICO"
        Me.PanelPpal.ResumeLayout(False)
        Me.ItemOptionsPanel.ResumeLayout(False)
        Me.ItemEditPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ProfilePanel.ResumeLayout(False)
        Me.ProfilePanel.PerformLayout()
        Me.CurrentPluPanel.ResumeLayout(False)
        Me.SelectionPanel.ResumeLayout(False)
        Me.AutoPositionPanel.ResumeLayout(False)
        Me.ReorderGroupBox.ResumeLayout(False)
        Me.ReorderTypePanel.ResumeLayout(False)
        CType(Me.ReorderTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectionGroupPanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ApplyToRowButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ApplyToColumnButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackgroundColorButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TextColorButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InsertItemsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteItemsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TemplatePreview As CapaUtil.zPLU
    Friend WithEvents ApplyTemplateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents Departamentos As CapaUtil.zContenedorPLUs
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents DeleteDepartmentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ItemOptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents ItemEditPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProfilePanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProfileDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents LoadSaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ProfileCodeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents InsertionPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents CurrentPluPanel As System.Windows.Forms.Panel
    Friend WithEvents CurrentPlu As CapaUtil.zPLU
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SelectionPanel As System.Windows.Forms.Panel
    Friend WithEvents AutoPositionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AutoPositionPanel As System.Windows.Forms.Panel
    Friend WithEvents GetTemplateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReorderGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ReorderTypeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ReorderTypePanel As System.Windows.Forms.Panel
    Friend WithEvents SelectionGroupPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
