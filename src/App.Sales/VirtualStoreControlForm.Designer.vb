<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirtualStoreControlForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Control_AlmacenVirtual_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_Inicial")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Reposicion")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salidas")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_Aviso")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_Actual")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvisarEnVentas")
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
        Me.CodeCaptionLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VirtualStoreDataSet = New CapaDatos.DsControl_AlmacenVirtual()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.PreviousPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextRecordButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PreviousRecordButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InitializeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DepartmentsContainer = New CapaUtil.zContenedorPLUs()
        Me.PlusContainer = New CapaUtil.zContenedorPLUs()
        Me.Control_AlmacenVirtual = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codigo = New CapaUtil.TellaNoLabelFormat()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.RecoverTemplateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteItemButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.SumRestockButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AdjustPanel = New System.Windows.Forms.Panel()
        Me.AdjustNoteLabel = New System.Windows.Forms.Label()
        Me.UpdateSalesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConfigureButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveAdjustButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelAdjustButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TitleLabel = New System.Windows.Forms.Label()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VirtualStoreDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Control_AlmacenVirtual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsPanel.SuspendLayout()
        Me.AdjustPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodeCaptionLabel
        '
        Me.CodeCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodeCaptionLabel.Location = New System.Drawing.Point(740, 5)
        Me.CodeCaptionLabel.Name = "CodigoLabel"
        Me.CodeCaptionLabel.Size = New System.Drawing.Size(114, 21)
        Me.CodeCaptionLabel.TabIndex = 82
        Me.CodeCaptionLabel.Text = "Almacén Virtual"
        Me.CodeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(58, 359)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(148, 35)
        Me.ExitButton.TabIndex = 24
        Me.ExitButton.Text = "Cancelar"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(740, 474)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(268, 272)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "Control_AlmacenVirtual_Lineas"
        Me.GridBindingSource.DataSource = Me.VirtualStoreDataSet
        '
        'VirtualStoreDataSet
        '
        Me.VirtualStoreDataSet.DataSetName = "DsControl_AlmacenVirtual"
        Me.VirtualStoreDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance2
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SaveButton.Image = Nothing
        Me.SaveButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveButton.Location = New System.Drawing.Point(58, 272)
        Me.SaveButton.Name = "Grabar"
        Me.SaveButton.PressedAppearance = Appearance2
        Me.SaveButton.Size = New System.Drawing.Size(148, 35)
        Me.SaveButton.TabIndex = 28
        Me.SaveButton.Text = "Grabar y Salir"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'GridPanel
        '
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Controls.Add(Me.PreviousPageButton)
        Me.GridPanel.Controls.Add(Me.NextRecordButton)
        Me.GridPanel.Controls.Add(Me.NextPageButton)
        Me.GridPanel.Controls.Add(Me.PreviousRecordButton)
        Me.GridPanel.Location = New System.Drawing.Point(3, 35)
        Me.GridPanel.Name = "Panel1"
        Me.GridPanel.Size = New System.Drawing.Size(731, 431)
        Me.GridPanel.TabIndex = 30
        '
        'Grid
        '
        Me.Grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.GridBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance4
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Grid.Location = New System.Drawing.Point(3, 3)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(671, 420)
        Me.Grid.TabIndex = 78
        '
        'PreviousPageButton
        '
        Me.PreviousPageButton.Appearance = Appearance5
        Me.PreviousPageButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousPageButton.ConHover = True
        Me.PreviousPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PreviousPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.PreviousPageButton.Image = Nothing
        Me.PreviousPageButton.Location = New System.Drawing.Point(680, 3)
        Me.PreviousPageButton.Name = "PagAnterior"
        Me.PreviousPageButton.PressedAppearance = Appearance5
        Me.PreviousPageButton.Size = New System.Drawing.Size(46, 48)
        Me.PreviousPageButton.TabIndex = 74
        Me.PreviousPageButton.Text = Nothing
        Me.PreviousPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'NextRecordButton
        '
        Me.NextRecordButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextRecordButton.Appearance = Appearance6
        Me.NextRecordButton.BackColor = System.Drawing.Color.Transparent
        Me.NextRecordButton.ConHover = True
        Me.NextRecordButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextRecordButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.NextRecordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextRecordButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.NextRecordButton.Image = Nothing
        Me.NextRecordButton.Location = New System.Drawing.Point(680, 314)
        Me.NextRecordButton.Name = "Siguiente"
        Me.NextRecordButton.PressedAppearance = Appearance6
        Me.NextRecordButton.Size = New System.Drawing.Size(46, 48)
        Me.NextRecordButton.TabIndex = 77
        Me.NextRecordButton.Text = Nothing
        Me.NextRecordButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextRecordButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'NextPageButton
        '
        Me.NextPageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextPageButton.Appearance = Appearance7
        Me.NextPageButton.BackColor = System.Drawing.Color.Transparent
        Me.NextPageButton.ConHover = True
        Me.NextPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.NextPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.NextPageButton.Image = Nothing
        Me.NextPageButton.Location = New System.Drawing.Point(680, 376)
        Me.NextPageButton.Name = "PagSiguiente"
        Me.NextPageButton.PressedAppearance = Appearance7
        Me.NextPageButton.Size = New System.Drawing.Size(46, 48)
        Me.NextPageButton.TabIndex = 76
        Me.NextPageButton.Text = Nothing
        Me.NextPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'PreviousRecordButton
        '
        Me.PreviousRecordButton.Appearance = Appearance8
        Me.PreviousRecordButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousRecordButton.ConHover = True
        Me.PreviousRecordButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousRecordButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PreviousRecordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousRecordButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.PreviousRecordButton.Image = Nothing
        Me.PreviousRecordButton.Location = New System.Drawing.Point(680, 62)
        Me.PreviousRecordButton.Name = "Anterior"
        Me.PreviousRecordButton.PressedAppearance = Appearance8
        Me.PreviousRecordButton.Size = New System.Drawing.Size(46, 48)
        Me.PreviousRecordButton.TabIndex = 75
        Me.PreviousRecordButton.Text = Nothing
        Me.PreviousRecordButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousRecordButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'InitializeButton
        '
        Me.InitializeButton.Appearance = Appearance9
        Me.InitializeButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeButton.ConHover = True
        Me.InitializeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitializeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.InitializeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.InitializeButton.Image = Nothing
        Me.InitializeButton.Location = New System.Drawing.Point(58, 226)
        Me.InitializeButton.Name = "Inicializar"
        Me.InitializeButton.PressedAppearance = Appearance9
        Me.InitializeButton.Size = New System.Drawing.Size(148, 35)
        Me.InitializeButton.TabIndex = 78
        Me.InitializeButton.Text = "Borrar Configuraión"
        Me.InitializeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitializeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DepartmentsContainer
        '
        Me.DepartmentsContainer.BackColorInterior = System.Drawing.Color.Teal
        Me.DepartmentsContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentsContainer.BorderRadius = 0
        Me.DepartmentsContainer.BorderSize = 1
        Me.DepartmentsContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentsContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentsContainer.ColorDegradadoPLUs = False
        Me.DepartmentsContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentsContainer.ImagenPluHeight = 56
        Me.DepartmentsContainer.ImagenPluWidth = 56
        Me.DepartmentsContainer.Location = New System.Drawing.Point(3, 474)
        Me.DepartmentsContainer.MargenHor = 5
        Me.DepartmentsContainer.MargenVer = 5
        Me.DepartmentsContainer.Multipagina = True
        Me.DepartmentsContainer.Name = "zcont_Departamentos"
        Me.DepartmentsContainer.Pagina = 0
        Me.DepartmentsContainer.PlusConSubtitulo = False
        Me.DepartmentsContainer.SeparacionMinimaHor = 3
        Me.DepartmentsContainer.SeparacionMinimaVer = 3
        Me.DepartmentsContainer.Size = New System.Drawing.Size(223, 272)
        Me.DepartmentsContainer.TabIndex = 0
        Me.DepartmentsContainer.TabStop = False
        Me.DepartmentsContainer.TamanyoBordePLUs = 1
        Me.DepartmentsContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentsContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentsContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'PlusContainer
        '
        Me.PlusContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlusContainer.BorderColor = System.Drawing.Color.Black
        Me.PlusContainer.BorderRadius = 0
        Me.PlusContainer.BorderSize = 1
        Me.PlusContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlusContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.PlusContainer.ColorDegradadoPLUs = False
        Me.PlusContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PlusContainer.ImagenPluHeight = 56
        Me.PlusContainer.ImagenPluWidth = 56
        Me.PlusContainer.Location = New System.Drawing.Point(232, 474)
        Me.PlusContainer.MargenHor = 5
        Me.PlusContainer.MargenVer = 5
        Me.PlusContainer.Multipagina = True
        Me.PlusContainer.Name = "zcont_PLUS"
        Me.PlusContainer.Pagina = 0
        Me.PlusContainer.PlusConSubtitulo = False
        Me.PlusContainer.SeparacionMinimaHor = 3
        Me.PlusContainer.SeparacionMinimaVer = 3
        Me.PlusContainer.Size = New System.Drawing.Size(502, 272)
        Me.PlusContainer.TabIndex = 0
        Me.PlusContainer.TabStop = False
        Me.PlusContainer.TamanyoBordePLUs = 1
        Me.PlusContainer.Text = "ZContenedorPLUs2"
        Me.PlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'Control_AlmacenVirtual
        '
        Me.Control_AlmacenVirtual.DataMember = "Control_AlmacenVirtual"
        Me.Control_AlmacenVirtual.DataSource = Me.VirtualStoreDataSet
        '
        'Codigo
        '
        Me.Codigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Codigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Control_AlmacenVirtual, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Codigo.Location = New System.Drawing.Point(860, 5)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(48, 21)
        Me.Codigo.TabIndex = 83
        Me.Codigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Codigo.Value = Nothing
        Me.Codigo.VerFechaLimite = New Date(CType(0, Long))
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Control_AlmacenVirtual, "Descripcion", True))
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Descripcion.Location = New System.Drawing.Point(741, 33)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(266, 23)
        Me.Descripcion.TabIndex = 84
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'RecoverTemplateButton
        '
        Me.RecoverTemplateButton.Appearance = Appearance10
        Me.RecoverTemplateButton.BackColor = System.Drawing.Color.Transparent
        Me.RecoverTemplateButton.ConHover = True
        Me.RecoverTemplateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecoverTemplateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.RecoverTemplateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverTemplateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecoverTemplateButton.Image = Nothing
        Me.RecoverTemplateButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RecoverTemplateButton.Location = New System.Drawing.Point(58, 134)
        Me.RecoverTemplateButton.Name = "RecuperarPlantilla"
        Me.RecoverTemplateButton.PressedAppearance = Appearance10
        Me.RecoverTemplateButton.Size = New System.Drawing.Size(148, 35)
        Me.RecoverTemplateButton.TabIndex = 86
        Me.RecoverTemplateButton.Text = "Recuperar Plantilla"
        Me.RecoverTemplateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecoverTemplateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DeleteItemButton
        '
        Me.DeleteItemButton.Appearance = Appearance11
        Me.DeleteItemButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteItemButton.ConHover = True
        Me.DeleteItemButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteItemButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.DeleteItemButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteItemButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeleteItemButton.Image = Nothing
        Me.DeleteItemButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteItemButton.Location = New System.Drawing.Point(58, 180)
        Me.DeleteItemButton.Name = "BorrarArticulo"
        Me.DeleteItemButton.PressedAppearance = Appearance11
        Me.DeleteItemButton.Size = New System.Drawing.Size(148, 35)
        Me.DeleteItemButton.TabIndex = 90
        Me.DeleteItemButton.Text = "Borrar Artículo"
        Me.DeleteItemButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteItemButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(50, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 19)
        Me.Label4.TabIndex = 397
        Me.Label4.Text = "3 = Avisar y Pedir si Continuar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(49, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 15)
        Me.Label3.TabIndex = 396
        Me.Label3.Text = "2 = Avisar y NO Continuar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(50, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 15)
        Me.Label2.TabIndex = 395
        Me.Label2.Text = "1 = Avisar y Continuar"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DescripcionLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DescripcionLabel.Location = New System.Drawing.Point(50, 4)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(81, 15)
        Me.DescripcionLabel.TabIndex = 394
        Me.DescripcionLabel.Text = "0 = No Avisar"
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.OptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsPanel.Controls.Add(Me.SumRestockButton)
        Me.OptionsPanel.Controls.Add(Me.Label4)
        Me.OptionsPanel.Controls.Add(Me.DeleteItemButton)
        Me.OptionsPanel.Controls.Add(Me.Label3)
        Me.OptionsPanel.Controls.Add(Me.Label2)
        Me.OptionsPanel.Controls.Add(Me.RecoverTemplateButton)
        Me.OptionsPanel.Controls.Add(Me.DescripcionLabel)
        Me.OptionsPanel.Controls.Add(Me.SaveButton)
        Me.OptionsPanel.Controls.Add(Me.InitializeButton)
        Me.OptionsPanel.Controls.Add(Me.ExitButton)
        Me.OptionsPanel.Location = New System.Drawing.Point(741, 59)
        Me.OptionsPanel.Name = "Panel3"
        Me.OptionsPanel.Size = New System.Drawing.Size(267, 407)
        Me.OptionsPanel.TabIndex = 388
        '
        'SumRestockButton
        '
        Me.SumRestockButton.Appearance = Appearance12
        Me.SumRestockButton.BackColor = System.Drawing.Color.Transparent
        Me.SumRestockButton.ConHover = True
        Me.SumRestockButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SumRestockButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.SumRestockButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRestockButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SumRestockButton.Image = Nothing
        Me.SumRestockButton.Location = New System.Drawing.Point(58, 88)
        Me.SumRestockButton.Name = "SumarReposicion"
        Me.SumRestockButton.PressedAppearance = Appearance12
        Me.SumRestockButton.Size = New System.Drawing.Size(148, 35)
        Me.SumRestockButton.TabIndex = 398
        Me.SumRestockButton.Text = "Reposicion"
        Me.SumRestockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SumRestockButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'AdjustPanel
        '
        Me.AdjustPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.AdjustPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdjustPanel.Controls.Add(Me.AdjustNoteLabel)
        Me.AdjustPanel.Controls.Add(Me.UpdateSalesButton)
        Me.AdjustPanel.Controls.Add(Me.ConfigureButton)
        Me.AdjustPanel.Controls.Add(Me.SaveAdjustButton)
        Me.AdjustPanel.Controls.Add(Me.CancelAdjustButton)
        Me.AdjustPanel.Location = New System.Drawing.Point(741, 59)
        Me.AdjustPanel.Name = "Panel4"
        Me.AdjustPanel.Size = New System.Drawing.Size(267, 407)
        Me.AdjustPanel.TabIndex = 391
        Me.AdjustPanel.Visible = False
        '
        'AdjustNoteLabel
        '
        Me.AdjustNoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.AdjustNoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AdjustNoteLabel.ForeColor = System.Drawing.Color.Maroon
        Me.AdjustNoteLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AdjustNoteLabel.Location = New System.Drawing.Point(17, 17)
        Me.AdjustNoteLabel.Name = "Label5"
        Me.AdjustNoteLabel.Size = New System.Drawing.Size(234, 49)
        Me.AdjustNoteLabel.TabIndex = 398
        Me.AdjustNoteLabel.Text = "El valor introducido en reposiciones siempre suma."
        Me.AdjustNoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpdateSalesButton
        '
        Me.UpdateSalesButton.Appearance = Appearance13
        Me.UpdateSalesButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateSalesButton.ConHover = True
        Me.UpdateSalesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateSalesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.UpdateSalesButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UpdateSalesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UpdateSalesButton.Image = Nothing
        Me.UpdateSalesButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UpdateSalesButton.Location = New System.Drawing.Point(58, 144)
        Me.UpdateSalesButton.Name = "ActualizarSalidas"
        Me.UpdateSalesButton.PressedAppearance = Appearance13
        Me.UpdateSalesButton.Size = New System.Drawing.Size(148, 35)
        Me.UpdateSalesButton.TabIndex = 34
        Me.UpdateSalesButton.Text = "Actualizar Salidas"
        Me.UpdateSalesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateSalesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ConfigureButton
        '
        Me.ConfigureButton.Appearance = Appearance14
        Me.ConfigureButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfigureButton.ConHover = True
        Me.ConfigureButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfigureButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ConfigureButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigureButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ConfigureButton.Image = Nothing
        Me.ConfigureButton.Location = New System.Drawing.Point(58, 88)
        Me.ConfigureButton.Name = "Configuracion"
        Me.ConfigureButton.PressedAppearance = Appearance14
        Me.ConfigureButton.Size = New System.Drawing.Size(148, 35)
        Me.ConfigureButton.TabIndex = 33
        Me.ConfigureButton.Text = "Configurar"
        Me.ConfigureButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfigureButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'SaveAdjustButton
        '
        Me.SaveAdjustButton.Appearance = Appearance15
        Me.SaveAdjustButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveAdjustButton.ConHover = True
        Me.SaveAdjustButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveAdjustButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.SaveAdjustButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveAdjustButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SaveAdjustButton.Image = Nothing
        Me.SaveAdjustButton.Location = New System.Drawing.Point(58, 267)
        Me.SaveAdjustButton.Name = "GrabarReposicion"
        Me.SaveAdjustButton.PressedAppearance = Appearance15
        Me.SaveAdjustButton.Size = New System.Drawing.Size(148, 35)
        Me.SaveAdjustButton.TabIndex = 29
        Me.SaveAdjustButton.Text = "Grabar y Salir"
        Me.SaveAdjustButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveAdjustButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelAdjustButton
        '
        Me.CancelAdjustButton.Appearance = Appearance16
        Me.CancelAdjustButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelAdjustButton.ConHover = True
        Me.CancelAdjustButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelAdjustButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.CancelAdjustButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelAdjustButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelAdjustButton.Image = Nothing
        Me.CancelAdjustButton.Location = New System.Drawing.Point(58, 323)
        Me.CancelAdjustButton.Name = "CancelarReposicion"
        Me.CancelAdjustButton.PressedAppearance = Appearance16
        Me.CancelAdjustButton.Size = New System.Drawing.Size(148, 35)
        Me.CancelAdjustButton.TabIndex = 25
        Me.CancelAdjustButton.Text = "Cancelar"
        Me.CancelAdjustButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelAdjustButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TitleLabel.Location = New System.Drawing.Point(3, 5)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(731, 24)
        Me.TitleLabel.TabIndex = 392
        Me.TitleLabel.Text = "CONTROL ALMACÉN VIRTUAL"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VirtualStoreControlForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 749)
        Me.ControlBox = False
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.GridPanel)
        Me.Controls.Add(Me.PlusContainer)
        Me.Controls.Add(Me.DepartmentsContainer)
        Me.Controls.Add(Me.Descripcion)
        Me.Controls.Add(Me.CodeCaptionLabel)
        Me.Controls.Add(Me.Codigo)
        Me.Controls.Add(Me.Calculator)
        Me.Controls.Add(Me.AdjustPanel)
        Me.Controls.Add(Me.OptionsPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormControl_AlmacenVirtual"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VirtualStoreDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Control_AlmacenVirtual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsPanel.ResumeLayout(False)
        Me.OptionsPanel.PerformLayout()
        Me.AdjustPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartmentsContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents PreviousPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextRecordButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousRecordButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InitializeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VirtualStoreDataSet As CapaDatos.DsControl_AlmacenVirtual
    Friend WithEvents Control_AlmacenVirtual As System.Windows.Forms.BindingSource
    Friend WithEvents Codigo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RecoverTemplateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CodeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents AdjustPanel As System.Windows.Forms.Panel
    Friend WithEvents SaveAdjustButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelAdjustButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConfigureButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SumRestockButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateSalesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AdjustNoteLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
