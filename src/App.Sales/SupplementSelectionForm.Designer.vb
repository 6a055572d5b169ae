<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SupplementSelectionForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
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
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.SupplementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New CapaDatos.DsComandas()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TablePanel = New System.Windows.Forms.Panel()
        Me.ArticleTitleLabel = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.AcceptCancelPanel = New System.Windows.Forms.Panel()
        Me.ResetPanel = New System.Windows.Forms.Panel()
        Me.ResetButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel.SuspendLayout()
        Me.AcceptCancelPanel.SuspendLayout()
        Me.ResetPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Controls.Add(Me.StartButton)
        Me.GridPanel.Location = New System.Drawing.Point(7, 40)
        Me.GridPanel.Name = "PanelGrid"
        Me.GridPanel.Size = New System.Drawing.Size(581, 336)
        Me.GridPanel.TabIndex = 36
        '
        'Grid
        '
        Me.Grid.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 255, 160)
        Appearance2.FontData.Name = "Arial"
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.FontData.Name = "Arial"
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance3
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance4.BackColor = System.Drawing.Color.FromArgb(255, 160, 32)
        Appearance4.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SelectedRowAppearance = Appearance4
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid.DisplayLayout.Scrollbars = CType(0, Infragistics.Win.UltraWinGrid.Scrollbars)
        Me.Grid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        Me.Grid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(6, 4)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(516, 327)
        Me.Grid.TabIndex = 82
        Me.Grid.TabStop = False
        '
        'DownButton
        '
        Me.DownButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.DownButton.Appearance = Appearance5
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(528, 235)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance5
        Me.DownButton.Size = New System.Drawing.Size(45, 45)
        Me.DownButton.TabIndex = 81
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'EndButton
        '
        Me.EndButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.EndButton.Appearance = Appearance6
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(528, 286)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance6
        Me.EndButton.Size = New System.Drawing.Size(45, 45)
        Me.EndButton.TabIndex = 80
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'UpButton
        '
        Me.UpButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.UpButton.Appearance = Appearance7
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(528, 55)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance7
        Me.UpButton.Size = New System.Drawing.Size(45, 45)
        Me.UpButton.TabIndex = 78
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'StartButton
        '
        Me.StartButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.StartButton.Appearance = Appearance8
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.ConHover = True
        Me.StartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.StartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.StartButton.Image = Nothing
        Me.StartButton.Location = New System.Drawing.Point(528, 4)
        Me.StartButton.Name = "BtnInicio"
        Me.StartButton.PressedAppearance = Appearance8
        Me.StartButton.Size = New System.Drawing.Size(45, 45)
        Me.StartButton.TabIndex = 77
        Me.StartButton.Text = Nothing
        Me.StartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'ArticleLabel
        '
        Me.ArticleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArticleLabel.Location = New System.Drawing.Point(61, 3)
        Me.ArticleLabel.Name = "LabelArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(250, 20)
        Me.ArticleLabel.TabIndex = 48
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SupplementsBindingSource
        '
        Me.SupplementsBindingSource.DataMember = "Comandas_Suplementos"
        Me.SupplementsBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "DsComandas"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.TitleLabel.Location = New System.Drawing.Point(7, 7)
        Me.TitleLabel.Name = "LblTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(262, 27)
        Me.TitleLabel.TabIndex = 82
        Me.TitleLabel.Text = "SELECCIÓN DE SUPLEMENTOS"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TablePanel
        '
        Me.TablePanel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.TablePanel.BackColor = System.Drawing.Color.White
        Me.TablePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TablePanel.Controls.Add(Me.ArticleTitleLabel)
        Me.TablePanel.Controls.Add(Me.ArticleLabel)
        Me.TablePanel.Location = New System.Drawing.Point(272, 7)
        Me.TablePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TablePanel.Name = "PanelMesa"
        Me.TablePanel.Size = New System.Drawing.Size(316, 28)
        Me.TablePanel.TabIndex = 84
        '
        'ArticleTitleLabel
        '
        Me.ArticleTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleTitleLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTitleLabel.Location = New System.Drawing.Point(3, 3)
        Me.ArticleTitleLabel.Name = "LabelTituloArticulo"
        Me.ArticleTitleLabel.Size = New System.Drawing.Size(55, 20)
        Me.ArticleTitleLabel.TabIndex = 42
        Me.ArticleTitleLabel.Text = "Artículo"
        Me.ArticleTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(177, 11)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance9
        Me.AcceptButton.Size = New System.Drawing.Size(144, 36)
        Me.AcceptButton.TabIndex = 85
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance10
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(16, 11)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance10
        Me.CancelButton.Size = New System.Drawing.Size(144, 36)
        Me.CancelButton.TabIndex = 86
        Me.CancelButton.Text = "Cancelar y salir"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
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
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(7, 382)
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
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(239, 264)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'AcceptCancelPanel
        '
        Me.AcceptCancelPanel.BackColor = System.Drawing.Color.White
        Me.AcceptCancelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AcceptCancelPanel.Controls.Add(Me.CancelButton)
        Me.AcceptCancelPanel.Controls.Add(Me.AcceptButton)
        Me.AcceptCancelPanel.Location = New System.Drawing.Point(249, 587)
        Me.AcceptCancelPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.AcceptCancelPanel.Name = "PanelBotonesAceptarCancelar"
        Me.AcceptCancelPanel.Size = New System.Drawing.Size(339, 59)
        Me.AcceptCancelPanel.TabIndex = 89
        '
        'ResetPanel
        '
        Me.ResetPanel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.ResetPanel.BackColor = System.Drawing.Color.White
        Me.ResetPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResetPanel.Controls.Add(Me.ResetButton)
        Me.ResetPanel.Location = New System.Drawing.Point(250, 382)
        Me.ResetPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ResetPanel.Name = "Panel13"
        Me.ResetPanel.Size = New System.Drawing.Size(338, 195)
        Me.ResetPanel.TabIndex = 83
        '
        'ResetButton
        '
        Me.ResetButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.ResetButton.Appearance = Appearance11
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.ConHover = True
        Me.ResetButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ResetButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetButton.Image = Nothing
        Me.ResetButton.Location = New System.Drawing.Point(21, 69)
        Me.ResetButton.Name = "BtnInicializar"
        Me.ResetButton.PressedAppearance = Appearance11
        Me.ResetButton.Size = New System.Drawing.Size(298, 51)
        Me.ResetButton.TabIndex = 64
        Me.ResetButton.Text = "Deshacer selección"
        Me.ResetButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SupplementSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.ClientSize = New System.Drawing.Size(594, 651)
        Me.ControlBox = False
        Me.Controls.Add(Me.ResetPanel)
        Me.Controls.Add(Me.AcceptCancelPanel)
        Me.Controls.Add(Me.Calculator)
        Me.Controls.Add(Me.TablePanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.GridPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(600, 700)
        Me.Name = "FormTpvSepararSuplementos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GridPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel.ResumeLayout(False)
        Me.AcceptCancelPanel.ResumeLayout(False)
        Me.ResetPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents TertiaryLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraLabel As System.Windows.Forms.Label
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SupplementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataSet As CapaDatos.DsComandas
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents TablePanel As System.Windows.Forms.Panel
    Friend WithEvents ArticleTitleLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents AcceptCancelPanel As System.Windows.Forms.Panel
    Friend WithEvents ResetPanel As System.Windows.Forms.Panel
    Friend WithEvents ResetButton As CapaUtil.TellaNoBotonSinFoco
End Class
