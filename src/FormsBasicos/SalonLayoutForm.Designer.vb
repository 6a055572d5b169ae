<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SalonLayoutForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.ToggleUpDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InsertObjectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FloorButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NumberButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InsertTableButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SizeTablePanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PropertiesButton = New CapaUtil.TellaNoBotonClick()
        Me.WidenButton = New CapaUtil.TellaNoBotonClick()
        Me.HeightenButton = New CapaUtil.TellaNoBotonClick()
        Me.WidenMoreButton = New CapaUtil.TellaNoBotonClick()
        Me.NarrowButton = New CapaUtil.TellaNoBotonClick()
        Me.HeightenMoreButton = New CapaUtil.TellaNoBotonClick()
        Me.ShortenButton = New CapaUtil.TellaNoBotonClick()
        Me.NarrowMoreButton = New CapaUtil.TellaNoBotonClick()
        Me.ShortenMoreButton = New CapaUtil.TellaNoBotonClick()
        Me.MovePanelLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.RightButton = New CapaUtil.TellaNoBotonClick()
        Me.DownButton = New CapaUtil.TellaNoBotonClick()
        Me.LeftButton = New CapaUtil.TellaNoBotonClick()
        Me.OkButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonClick()
        Me.MoveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NumberPanel = New System.Windows.Forms.Panel()
        Me.NumberCalculator = New CapaUtil.zCalculadora()
        Me.PollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FloorPlan = New CapaUtil.Salon()
        Me.ButtonGridPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ColorsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GeneralPanel = New System.Windows.Forms.Panel()
        Me.SizeTablePanel.SuspendLayout()
        Me.MovePanelLayout.SuspendLayout()
        Me.NumberPanel.SuspendLayout()
        Me.ButtonGridPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToggleUpDownButton
        '
        Me.ToggleUpDownButton.Appearance = Appearance1
        Me.ToggleUpDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ToggleUpDownButton.ConHover = True
        Me.ToggleUpDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ToggleUpDownButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToggleUpDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ToggleUpDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleUpDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ToggleUpDownButton.Image = Nothing
        Me.ToggleUpDownButton.Location = New System.Drawing.Point(448, 3)
        Me.ToggleUpDownButton.Name = "TellaNoBotonSubirBajarPanel"
        Me.ToggleUpDownButton.PressedAppearance = Appearance1
        Me.ButtonGridPanel.SetRowSpan(Me.ToggleUpDownButton, 2)
        Me.ToggleUpDownButton.Size = New System.Drawing.Size(42, 91)
        Me.ToggleUpDownButton.TabIndex = 16
        Me.ToggleUpDownButton.Text = Nothing
        Me.ToggleUpDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToggleUpDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(270, 51)
        Me.HelpButton.Name = "TellaNoBotonAyuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(83, 43)
        Me.HelpButton.TabIndex = 15
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InsertObjectButton
        '
        Me.InsertObjectButton.Appearance = Appearance3
        Me.InsertObjectButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertObjectButton.ConHover = True
        Me.InsertObjectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InsertObjectButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InsertObjectButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.InsertObjectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertObjectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InsertObjectButton.Image = Nothing
        Me.InsertObjectButton.Location = New System.Drawing.Point(3, 3)
        Me.InsertObjectButton.Name = "ZBotonInsertarObjeto"
        Me.InsertObjectButton.PressedAppearance = Appearance3
        Me.InsertObjectButton.Size = New System.Drawing.Size(83, 42)
        Me.InsertObjectButton.TabIndex = 14
        Me.InsertObjectButton.Text = "Insertar Objeto"
        Me.InsertObjectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertObjectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(359, 51)
        Me.ExitButton.Name = "ZBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(83, 43)
        Me.ExitButton.TabIndex = 13
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance5
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(3, 51)
        Me.LoadButton.Name = "ZBotonCargar"
        Me.LoadButton.PressedAppearance = Appearance5
        Me.LoadButton.Size = New System.Drawing.Size(83, 43)
        Me.LoadButton.TabIndex = 12
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance6
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SaveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(92, 51)
        Me.SaveButton.Name = "ZBotonGuardar"
        Me.SaveButton.PressedAppearance = Appearance6
        Me.SaveButton.Size = New System.Drawing.Size(83, 43)
        Me.SaveButton.TabIndex = 11
        Me.SaveButton.Text = "Guardar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FloorButton
        '
        Me.FloorButton.Appearance = Appearance7
        Me.FloorButton.BackColor = System.Drawing.Color.Transparent
        Me.FloorButton.ConHover = True
        Me.FloorButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FloorButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FloorButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.FloorButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FloorButton.Image = Nothing
        Me.FloorButton.Location = New System.Drawing.Point(270, 3)
        Me.FloorButton.Name = "ZBotonSuelo"
        Me.FloorButton.PressedAppearance = Appearance7
        Me.FloorButton.Size = New System.Drawing.Size(83, 42)
        Me.FloorButton.TabIndex = 10
        Me.FloorButton.Text = "Suelo"
        Me.FloorButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FloorButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NumberButton
        '
        Me.NumberButton.Appearance = Appearance8
        Me.NumberButton.BackColor = System.Drawing.Color.Transparent
        Me.NumberButton.ConHover = True
        Me.NumberButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NumberButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.NumberButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NumberButton.Image = Nothing
        Me.NumberButton.Location = New System.Drawing.Point(359, 3)
        Me.NumberButton.Name = "ZBotonNumerar"
        Me.NumberButton.PressedAppearance = Appearance8
        Me.NumberButton.Size = New System.Drawing.Size(83, 42)
        Me.NumberButton.TabIndex = 9
        Me.NumberButton.Text = "Numerar"
        Me.NumberButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumberButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance9
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeleteButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(181, 3)
        Me.DeleteButton.Name = "ZBotonBorrar"
        Me.DeleteButton.PressedAppearance = Appearance9
        Me.DeleteButton.Size = New System.Drawing.Size(83, 42)
        Me.DeleteButton.TabIndex = 8
        Me.DeleteButton.Text = "Borrar"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InsertTableButton
        '
        Me.InsertTableButton.Appearance = Appearance10
        Me.InsertTableButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertTableButton.ConHover = True
        Me.InsertTableButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InsertTableButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InsertTableButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.InsertTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertTableButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InsertTableButton.Image = Nothing
        Me.InsertTableButton.Location = New System.Drawing.Point(92, 3)
        Me.InsertTableButton.Name = "ZBotonInsertar"
        Me.InsertTableButton.PressedAppearance = Appearance10
        Me.InsertTableButton.Size = New System.Drawing.Size(83, 42)
        Me.InsertTableButton.TabIndex = 7
        Me.InsertTableButton.Text = "Insertar Mesa"
        Me.InsertTableButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertTableButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FileOpenDialog
        '
        Me.FileOpenDialog.SupportMultiDottedExtensions = True
        '
        'SizeTablePanel
        '
        Me.SizeTablePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SizeTablePanel.ColumnCount = 4
        Me.SizeTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SizeTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SizeTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SizeTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SizeTablePanel.Controls.Add(Me.PropertiesButton, 0, 2)
        Me.SizeTablePanel.Controls.Add(Me.WidenButton, 0, 0)
        Me.SizeTablePanel.Controls.Add(Me.HeightenButton, 1, 0)
        Me.SizeTablePanel.Controls.Add(Me.WidenMoreButton, 0, 1)
        Me.SizeTablePanel.Controls.Add(Me.NarrowButton, 2, 0)
        Me.SizeTablePanel.Controls.Add(Me.HeightenMoreButton, 1, 1)
        Me.SizeTablePanel.Controls.Add(Me.ShortenButton, 3, 0)
        Me.SizeTablePanel.Controls.Add(Me.NarrowMoreButton, 2, 1)
        Me.SizeTablePanel.Controls.Add(Me.ShortenMoreButton, 3, 1)
        Me.SizeTablePanel.Location = New System.Drawing.Point(0, 120)
        Me.SizeTablePanel.Name = "TableLayoutPanelTamanyo"
        Me.SizeTablePanel.RowCount = 3
        Me.SizeTablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.SizeTablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.SizeTablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.SizeTablePanel.Size = New System.Drawing.Size(224, 153)
        Me.SizeTablePanel.TabIndex = 14
        Me.SizeTablePanel.Visible = False
        '
        'PropertiesButton
        '
        Me.PropertiesButton.BackColor = System.Drawing.Color.Transparent
        Me.PropertiesButton.CausesValidation = False
        Me.SizeTablePanel.SetColumnSpan(Me.PropertiesButton, 4)
        Me.PropertiesButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertiesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertiesButton.Location = New System.Drawing.Point(0, 100)
        Me.PropertiesButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PropertiesButton.Name = "ZBotonPropiedadesPanelR"
        Me.PropertiesButton.Size = New System.Drawing.Size(224, 53)
        Me.PropertiesButton.TabIndex = 8
        Me.PropertiesButton.TabStop = False
        Me.PropertiesButton.Text = "PROPIEDADES"
        Me.PropertiesButton.UseVisualStyleBackColor = False
        '
        'WidenButton
        '
        Me.WidenButton.BackColor = System.Drawing.Color.Transparent
        Me.WidenButton.CausesValidation = False
        Me.WidenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidenButton.Location = New System.Drawing.Point(0, 0)
        Me.WidenButton.Margin = New System.Windows.Forms.Padding(0)
        Me.WidenButton.Name = "ZBotonAumentarAnchura"
        Me.WidenButton.Size = New System.Drawing.Size(55, 50)
        Me.WidenButton.TabIndex = 0
        Me.WidenButton.TabStop = False
        Me.WidenButton.UseVisualStyleBackColor = False
        '
        'HeightenButton
        '
        Me.HeightenButton.BackColor = System.Drawing.Color.Transparent
        Me.HeightenButton.CausesValidation = False
        Me.HeightenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightenButton.Location = New System.Drawing.Point(56, 0)
        Me.HeightenButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HeightenButton.Name = "ZBotonAumentarAltura"
        Me.HeightenButton.Size = New System.Drawing.Size(55, 50)
        Me.HeightenButton.TabIndex = 1
        Me.HeightenButton.TabStop = False
        Me.HeightenButton.UseVisualStyleBackColor = False
        '
        'WidenMoreButton
        '
        Me.WidenMoreButton.BackColor = System.Drawing.Color.Transparent
        Me.WidenMoreButton.CausesValidation = False
        Me.WidenMoreButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidenMoreButton.Location = New System.Drawing.Point(0, 50)
        Me.WidenMoreButton.Margin = New System.Windows.Forms.Padding(0)
        Me.WidenMoreButton.Name = "ZBotonAumentarAnchuraMas"
        Me.WidenMoreButton.Size = New System.Drawing.Size(55, 50)
        Me.WidenMoreButton.TabIndex = 2
        Me.WidenMoreButton.TabStop = False
        Me.WidenMoreButton.UseVisualStyleBackColor = False
        '
        'NarrowButton
        '
        Me.NarrowButton.BackColor = System.Drawing.Color.Transparent
        Me.NarrowButton.CausesValidation = False
        Me.NarrowButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NarrowButton.Location = New System.Drawing.Point(112, 0)
        Me.NarrowButton.Margin = New System.Windows.Forms.Padding(0)
        Me.NarrowButton.Name = "ZBotonDisminuirAnchura"
        Me.NarrowButton.Size = New System.Drawing.Size(55, 50)
        Me.NarrowButton.TabIndex = 4
        Me.NarrowButton.TabStop = False
        Me.NarrowButton.UseVisualStyleBackColor = False
        '
        'HeightenMoreButton
        '
        Me.HeightenMoreButton.BackColor = System.Drawing.Color.Transparent
        Me.HeightenMoreButton.CausesValidation = False
        Me.HeightenMoreButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightenMoreButton.Location = New System.Drawing.Point(56, 50)
        Me.HeightenMoreButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HeightenMoreButton.Name = "ZBotonAumentarAlturaMas"
        Me.HeightenMoreButton.Size = New System.Drawing.Size(55, 50)
        Me.HeightenMoreButton.TabIndex = 3
        Me.HeightenMoreButton.TabStop = False
        Me.HeightenMoreButton.UseVisualStyleBackColor = False
        '
        'ShortenButton
        '
        Me.ShortenButton.BackColor = System.Drawing.Color.Transparent
        Me.ShortenButton.CausesValidation = False
        Me.ShortenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortenButton.Location = New System.Drawing.Point(168, 0)
        Me.ShortenButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ShortenButton.Name = "ZBotonDisminuirAltura"
        Me.ShortenButton.Size = New System.Drawing.Size(55, 50)
        Me.ShortenButton.TabIndex = 5
        Me.ShortenButton.TabStop = False
        Me.ShortenButton.UseVisualStyleBackColor = False
        '
        'NarrowMoreButton
        '
        Me.NarrowMoreButton.BackColor = System.Drawing.Color.Transparent
        Me.NarrowMoreButton.CausesValidation = False
        Me.NarrowMoreButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NarrowMoreButton.Location = New System.Drawing.Point(112, 50)
        Me.NarrowMoreButton.Margin = New System.Windows.Forms.Padding(0)
        Me.NarrowMoreButton.Name = "ZBotonDisminuirAnchuraMas"
        Me.NarrowMoreButton.Size = New System.Drawing.Size(55, 50)
        Me.NarrowMoreButton.TabIndex = 6
        Me.NarrowMoreButton.TabStop = False
        Me.NarrowMoreButton.UseVisualStyleBackColor = False
        '
        'ShortenMoreButton
        '
        Me.ShortenMoreButton.BackColor = System.Drawing.Color.Transparent
        Me.ShortenMoreButton.CausesValidation = False
        Me.ShortenMoreButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortenMoreButton.Location = New System.Drawing.Point(168, 50)
        Me.ShortenMoreButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ShortenMoreButton.Name = "ZBotonDisminuirAlturaMas"
        Me.ShortenMoreButton.Size = New System.Drawing.Size(55, 50)
        Me.ShortenMoreButton.TabIndex = 7
        Me.ShortenMoreButton.TabStop = False
        Me.ShortenMoreButton.UseVisualStyleBackColor = False
        '
        'MovePanelLayout
        '
        Me.MovePanelLayout.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MovePanelLayout.ColumnCount = 3
        Me.MovePanelLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.MovePanelLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.MovePanelLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.MovePanelLayout.Controls.Add(Me.RightButton, 2, 1)
        Me.MovePanelLayout.Controls.Add(Me.DownButton, 1, 1)
        Me.MovePanelLayout.Controls.Add(Me.LeftButton, 0, 1)
        Me.MovePanelLayout.Controls.Add(Me.OkButton, 2, 0)
        Me.MovePanelLayout.Controls.Add(Me.UpButton, 1, 0)
        Me.MovePanelLayout.Controls.Add(Me.MoveButton, 0, 0)
        Me.MovePanelLayout.Location = New System.Drawing.Point(0, 0)
        Me.MovePanelLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.MovePanelLayout.Name = "TableLayoutPanelMoverElemento"
        Me.MovePanelLayout.RowCount = 2
        Me.MovePanelLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.MovePanelLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.MovePanelLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MovePanelLayout.Size = New System.Drawing.Size(150, 120)
        Me.MovePanelLayout.TabIndex = 18
        Me.MovePanelLayout.Visible = False
        '
        'RightButton
        '
        Me.RightButton.BackColor = System.Drawing.Color.Transparent
        Me.RightButton.CausesValidation = False
        Me.RightButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightButton.Location = New System.Drawing.Point(99, 60)
        Me.RightButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RightButton.Name = "ZBotonDCH"
        Me.RightButton.Size = New System.Drawing.Size(51, 60)
        Me.RightButton.TabIndex = 10
        Me.RightButton.TabStop = False
        Me.RightButton.UseVisualStyleBackColor = False
        '
        'DownButton
        '
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.CausesValidation = False
        Me.DownButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Location = New System.Drawing.Point(49, 60)
        Me.DownButton.Margin = New System.Windows.Forms.Padding(0)
        Me.DownButton.Name = "ZBotonAB"
        Me.DownButton.Size = New System.Drawing.Size(50, 60)
        Me.DownButton.TabIndex = 9
        Me.DownButton.TabStop = False
        Me.DownButton.UseVisualStyleBackColor = False
        '
        'LeftButton
        '
        Me.LeftButton.BackColor = System.Drawing.Color.Transparent
        Me.LeftButton.CausesValidation = False
        Me.LeftButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftButton.Location = New System.Drawing.Point(0, 60)
        Me.LeftButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftButton.Name = "ZBotonIZQ"
        Me.LeftButton.Size = New System.Drawing.Size(49, 60)
        Me.LeftButton.TabIndex = 8
        Me.LeftButton.TabStop = False
        Me.LeftButton.UseVisualStyleBackColor = False
        '
        'OkButton
        '
        Me.OkButton.Appearance = Appearance11
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.ConHover = True
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OkButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OkButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.OkButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.OkButton.Image = Nothing
        Me.OkButton.Location = New System.Drawing.Point(99, 0)
        Me.OkButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OkButton.Name = "ZBotonOK"
        Me.OkButton.PressedAppearance = Appearance11
        Me.OkButton.Size = New System.Drawing.Size(51, 60)
        Me.OkButton.TabIndex = 7
        Me.OkButton.Text = Nothing
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OkButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UpButton
        '
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.CausesValidation = False
        Me.UpButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Location = New System.Drawing.Point(49, 0)
        Me.UpButton.Margin = New System.Windows.Forms.Padding(0)
        Me.UpButton.Name = "ZBotonAR"
        Me.UpButton.Size = New System.Drawing.Size(50, 60)
        Me.UpButton.TabIndex = 6
        Me.UpButton.TabStop = False
        Me.UpButton.UseVisualStyleBackColor = False
        '
        'MoveButton
        '
        Me.MoveButton.Appearance = Appearance12
        Me.MoveButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveButton.ConHover = True
        Me.MoveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.MoveButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.MoveButton.Image = Nothing
        Me.MoveButton.Location = New System.Drawing.Point(0, 0)
        Me.MoveButton.Margin = New System.Windows.Forms.Padding(0)
        Me.MoveButton.Name = "ZBotonMoverPanel"
        Me.MoveButton.PressedAppearance = Appearance12
        Me.MoveButton.Size = New System.Drawing.Size(49, 60)
        Me.MoveButton.TabIndex = 5
        Me.MoveButton.Text = "Mover"
        Me.MoveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NumberPanel
        '
        Me.NumberPanel.Controls.Add(Me.NumberCalculator)
        Me.NumberPanel.Location = New System.Drawing.Point(322, 78)
        Me.NumberPanel.Name = "PanelNumerar"
        Me.NumberPanel.Size = New System.Drawing.Size(203, 239)
        Me.NumberPanel.TabIndex = 19
        '
        'NumberCalculator
        '
        Me.NumberCalculator.AnguloGradienteTeclas = 40.0!
        Me.NumberCalculator.BackColor = System.Drawing.Color.Black
        Me.NumberCalculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumberCalculator.BackColorPantalla = System.Drawing.Color.Black
        Me.NumberCalculator.BordeExternoTeclas = 3
        Me.NumberCalculator.BordeInternoTeclas = 2
        Me.NumberCalculator.BorderColor = System.Drawing.Color.Black
        Me.NumberCalculator.BorderRadius = 0
        Me.NumberCalculator.BorderSize = 1
        Me.NumberCalculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberCalculator.CerosALaIzquierda = False
        Me.NumberCalculator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NumberCalculator.EnabledTeclas = True
        Me.NumberCalculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.NumberCalculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.NumberCalculator.ForeColorPantalla = System.Drawing.Color.White
        Me.NumberCalculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.NumberCalculator.LabCal = ""
        Me.NumberCalculator.Location = New System.Drawing.Point(0, 1)
        Me.NumberCalculator.MargenDer = 3
        Me.NumberCalculator.MargenInf = 4
        Me.NumberCalculator.MargenIzq = 3
        Me.NumberCalculator.MargenSup = 3
        Me.NumberCalculator.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberCalculator.Name = "ZCalculadoraNumerar"
        Me.NumberCalculator.PantallaHeight = 25
        Me.NumberCalculator.PantallaVisible = True
        Me.NumberCalculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.NumberCalculator.RadioTeclas = 4
        Me.NumberCalculator.SeparacionVerBtn = 0
        Me.NumberCalculator.SeparacionVerPant = 5
        Me.NumberCalculator.SeperacionHorBtn = 0
        Me.NumberCalculator.Size = New System.Drawing.Size(203, 238)
        Me.NumberCalculator.TabIndex = 0
        Me.NumberCalculator.TabStop = False
        Me.NumberCalculator.TamanyoSombraTeclas = 2
        '
        'PollTimer
        '
        Me.PollTimer.Interval = 200
        '
        'FloorPlan
        '
        Me.FloorPlan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FloorPlan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FloorPlan.Location = New System.Drawing.Point(0, 0)
        Me.FloorPlan.MinimumSize = New System.Drawing.Size(800, 600)
        Me.FloorPlan.MostrarComensalesSentados = False
        Me.FloorPlan.Name = "Salon"
        Me.FloorPlan.PosicionAutomaticaAlInsertar = True
        Me.FloorPlan.Size = New System.Drawing.Size(835, 600)
        Me.FloorPlan.TabIndex = 12
        Me.FloorPlan.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.FloorPlan.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.FloorPlan.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FloorPlan.zControlSeleccionado = Nothing
        Me.FloorPlan.zDetalleTextura = 1.0R
        Me.FloorPlan.zIntensidadColor = CType(0, Short)
        Me.FloorPlan.zModoEdicion = True
        Me.FloorPlan.zRecursoFondoSalon = CapaUtil.Salon.EnumRecursosFondoSalon.Ninguno
        Me.FloorPlan.zRutaImagenFondo = ""
        '
        'ButtonGridPanel
        '
        Me.ButtonGridPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonGridPanel.ColumnCount = 6
        Me.ButtonGridPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.08318!))
        Me.ButtonGridPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.08318!))
        Me.ButtonGridPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.08318!))
        Me.ButtonGridPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.08318!))
        Me.ButtonGridPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.08318!))
        Me.ButtonGridPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.584103!))
        Me.ButtonGridPanel.Controls.Add(Me.ColorsButton, 2, 1)
        Me.ButtonGridPanel.Controls.Add(Me.ExitButton, 4, 1)
        Me.ButtonGridPanel.Controls.Add(Me.HelpButton, 3, 1)
        Me.ButtonGridPanel.Controls.Add(Me.ToggleUpDownButton, 5, 0)
        Me.ButtonGridPanel.Controls.Add(Me.InsertTableButton, 1, 0)
        Me.ButtonGridPanel.Controls.Add(Me.InsertObjectButton, 0, 0)
        Me.ButtonGridPanel.Controls.Add(Me.DeleteButton, 2, 0)
        Me.ButtonGridPanel.Controls.Add(Me.SaveButton, 1, 1)
        Me.ButtonGridPanel.Controls.Add(Me.LoadButton, 0, 1)
        Me.ButtonGridPanel.Controls.Add(Me.FloorButton, 3, 0)
        Me.ButtonGridPanel.Controls.Add(Me.NumberButton, 4, 0)
        Me.ButtonGridPanel.Location = New System.Drawing.Point(191, 495)
        Me.ButtonGridPanel.Name = "TableLayoutPanel1"
        Me.ButtonGridPanel.RowCount = 2
        Me.ButtonGridPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ButtonGridPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ButtonGridPanel.Size = New System.Drawing.Size(493, 97)
        Me.ButtonGridPanel.TabIndex = 17
        '
        'ColorsButton
        '
        Me.ColorsButton.Appearance = Appearance13
        Me.ColorsButton.BackColor = System.Drawing.Color.Transparent
        Me.ColorsButton.ConHover = True
        Me.ColorsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ColorsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ColorsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ColorsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ColorsButton.Image = Nothing
        Me.ColorsButton.Location = New System.Drawing.Point(181, 51)
        Me.ColorsButton.Name = "TellaNoBotonColoresMesa"
        Me.ColorsButton.PressedAppearance = Appearance13
        Me.ColorsButton.Size = New System.Drawing.Size(83, 43)
        Me.ColorsButton.TabIndex = 17
        Me.ColorsButton.Text = "Opciones Mesas"
        Me.ColorsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ColorsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GeneralPanel
        '
        Me.GeneralPanel.BackColor = System.Drawing.SystemColors.Control
        Me.GeneralPanel.Location = New System.Drawing.Point(217, 495)
        Me.GeneralPanel.Name = "PanelGeneral"
        Me.GeneralPanel.Size = New System.Drawing.Size(414, 95)
        Me.GeneralPanel.TabIndex = 11
        '
        'SalonLayoutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(835, 600)
        Me.Controls.Add(Me.ButtonGridPanel)
        Me.Controls.Add(Me.NumberPanel)
        Me.Controls.Add(Me.MovePanelLayout)
        Me.Controls.Add(Me.SizeTablePanel)
        Me.Controls.Add(Me.GeneralPanel)
        Me.Controls.Add(Me.FloorPlan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FormDisenyoSalon"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SizeTablePanel.ResumeLayout(False)
        Me.MovePanelLayout.ResumeLayout(False)
        Me.NumberPanel.ResumeLayout(False)
        Me.ButtonGridPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FloorPlan As CapaUtil.Salon
    Friend WithEvents InsertTableButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FloorButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NumberButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InsertObjectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FileOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SizeTablePanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents HeightenButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents WidenButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents WidenMoreButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HeightenMoreButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MovePanelLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RightButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LeftButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents OkButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MoveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents NumberPanel As System.Windows.Forms.Panel
    Friend WithEvents NumberCalculator As CapaUtil.zCalculadora
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents NarrowButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShortenButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NarrowMoreButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShortenMoreButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PropertiesButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ToggleUpDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonGridPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ColorsButton As CapaUtil.TellaNoBotonSinFoco
    Protected Friend WithEvents GeneralPanel As System.Windows.Forms.Panel
#End Region
End Class
