<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GalvoniaTemplateForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.TabPageInsertar = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PlantillaBuscarButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.PlantillaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigGalvonia = New CapaDatos.DsConfigGalvonia
        Me.DescripcionEditor = New CapaUtil.TellaNoEditorTexto
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.EdicionGroupBox = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.InicializarButton = New CapaUtil.TellaNoBotonClick
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SeleccionPlu = New CapaUtil.zPLU
        Me.BorrarButton = New CapaUtil.TellaNoBotonClick
        Me.DepartamentosContainer = New CapaUtil.zContenedorPLUs
        Me.PlusContainer = New CapaUtil.zContenedorPLUs
        Me.PanelPlantilla = New System.Windows.Forms.Panel
        Me.ZContenedorPlantilla = New CapaUtil.zContenedorPLUs
        Me.TellaNoPestanyaGeneral = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.TabPageInsertar.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigGalvonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EdicionGroupBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelPlantilla.SuspendLayout()
        CType(Me.TellaNoPestanyaGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TellaNoPestanyaGeneral.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelPlantilla)
        Me.PanelPpal.Controls.Add(Me.TellaNoPestanyaGeneral)
        Me.PanelPpal.Size = New System.Drawing.Size(1010, 711)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoPestanyaGeneral, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPlantilla, 0)
        '
        'TabPageInsertar
        '
        Me.TabPageInsertar.Controls.Add(Me.GroupBox3)
        Me.TabPageInsertar.Controls.Add(Me.EdicionGroupBox)
        Me.TabPageInsertar.Location = New System.Drawing.Point(1, 23)
        Me.TabPageInsertar.Name = "UltraTabPageControlInsertar"
        Me.TabPageInsertar.Size = New System.Drawing.Size(622, 635)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.PlantillaBuscarButton)
        Me.GroupBox3.Controls.Add(Me.CodigoLabel)
        Me.GroupBox3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.GroupBox3.Controls.Add(Me.DescripcionEditor)
        Me.GroupBox3.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(617, 43)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'PlantillaBuscarButton
        '
        Me.PlantillaBuscarButton.CausesValidation = False
        Me.PlantillaBuscarButton.Cfg01_ControlEnlace = Nothing
        Me.PlantillaBuscarButton.Cfg02_TablaSQL = Nothing
        Me.PlantillaBuscarButton.Cfg03_ColumnasSQL = "*"
        Me.PlantillaBuscarButton.Cfg04_WhereSQL = ""
        Me.PlantillaBuscarButton.Cfg05_OrderBySQL = ""
        Me.PlantillaBuscarButton.Cfg06_Enlazado_A_Clave = False
        Me.PlantillaBuscarButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlantillaBuscarButton.Location = New System.Drawing.Point(172, 14)
        Me.PlantillaBuscarButton.Name = "PlantillaBuscar"
        Me.PlantillaBuscarButton.Size = New System.Drawing.Size(35, 21)
        Me.PlantillaBuscarButton.TabIndex = 81
        Me.PlantillaBuscarButton.TabStop = False
        Me.PlantillaBuscarButton.Text = "..."
        Me.PlantillaBuscarButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PlantillaBuscarButton.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Location = New System.Drawing.Point(46, 18)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(49, 15)
        Me.CodigoLabel.TabIndex = 7
        Me.CodigoLabel.Text = "Código:"
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlantillaBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(101, 14)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(65, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 8
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        '
        'PlantillaBindingSource
        '
        Me.PlantillaBindingSource.DataMember = "Plantilla_Galvonia"
        Me.PlantillaBindingSource.DataSource = Me.DsConfigGalvonia
        '
        'DsConfigGalvonia
        '
        Me.DsConfigGalvonia.DataSetName = "DsConfigGalvonia"
        Me.DsConfigGalvonia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DescripcionEditor
        '
        Me.DescripcionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlantillaBindingSource, "Descripcion", True))
        Me.DescripcionEditor.Location = New System.Drawing.Point(313, 15)
        Me.DescripcionEditor.Name = "DescripcionTellaNoEditorTexto"
        Me.DescripcionEditor.Size = New System.Drawing.Size(258, 22)
        Me.DescripcionEditor.TabIndex = 10
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Location = New System.Drawing.Point(229, 18)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(78, 15)
        Me.DescripcionLabel.TabIndex = 9
        Me.DescripcionLabel.Text = "Descripción:"
        '
        'EdicionGroupBox
        '
        Me.EdicionGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.EdicionGroupBox.Controls.Add(Me.GroupBox2)
        Me.EdicionGroupBox.Controls.Add(Me.DepartamentosContainer)
        Me.EdicionGroupBox.Controls.Add(Me.PlusContainer)
        Me.EdicionGroupBox.Location = New System.Drawing.Point(2, 53)
        Me.EdicionGroupBox.Name = "GroupBoxEdicion"
        Me.EdicionGroupBox.Size = New System.Drawing.Size(618, 574)
        Me.EdicionGroupBox.TabIndex = 7
        Me.EdicionGroupBox.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.InicializarButton)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.BorrarButton)
        Me.GroupBox2.Location = New System.Drawing.Point(274, 39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(329, 215)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'InicializarButton
        '
        Me.InicializarButton.CausesValidation = False
        Me.InicializarButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InicializarButton.Location = New System.Drawing.Point(40, 158)
        Me.InicializarButton.Name = "ButtonInicializar"
        Me.InicializarButton.Size = New System.Drawing.Size(258, 40)
        Me.InicializarButton.TabIndex = 5
        Me.InicializarButton.TabStop = False
        Me.InicializarButton.Text = "INICIALIZAR"
        Me.InicializarButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 86)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selección"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Controls.Add(Me.SeleccionPlu)
        Me.Panel2.Location = New System.Drawing.Point(94, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(70, 51)
        Me.Panel2.TabIndex = 7
        '
        'SeleccionPlu
        '
        Me.SeleccionPlu.AltoImagen = 51
        Me.SeleccionPlu.AnchoImagen = 70
        Me.SeleccionPlu.Codigo = ""
        Me.SeleccionPlu.ColorBorde = System.Drawing.Color.Black
        Me.SeleccionPlu.ColorDegradado = False
        Me.SeleccionPlu.ColorFondo = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SeleccionPlu.ColorFondoOle = 12648384
        Me.SeleccionPlu.ColorLetra = System.Drawing.Color.White
        Me.SeleccionPlu.ColorLetraOle = 16777215
        Me.SeleccionPlu.ColorSubtitulo = System.Drawing.Color.Black
        Me.SeleccionPlu.Deshabilitado = False
        Me.SeleccionPlu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SeleccionPlu.Enabled = False
        Me.SeleccionPlu.IndiceEnContenedor = -1
        Me.SeleccionPlu.Location = New System.Drawing.Point(0, 0)
        Me.SeleccionPlu.Name = "ZPLUSeleccion"
        Me.SeleccionPlu.Size = New System.Drawing.Size(70, 51)
        Me.SeleccionPlu.Subtitulo = False
        Me.SeleccionPlu.TabIndex = 0
        Me.SeleccionPlu.TabStop = False
        Me.SeleccionPlu.TamanyoBorde = 1
        Me.SeleccionPlu.Text = "ZPLU1"
        Me.SeleccionPlu.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.SeleccionPlu.Visible = False
        '
        'BorrarButton
        '
        Me.BorrarButton.CausesValidation = False
        Me.BorrarButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarButton.Location = New System.Drawing.Point(40, 112)
        Me.BorrarButton.Name = "ButtonBorrar"
        Me.BorrarButton.Size = New System.Drawing.Size(258, 40)
        Me.BorrarButton.TabIndex = 4
        Me.BorrarButton.TabStop = False
        Me.BorrarButton.Text = "BORRAR"
        Me.BorrarButton.UseVisualStyleBackColor = True
        '
        'DepartamentosContainer
        '
        Me.DepartamentosContainer.BackColorInterior = System.Drawing.Color.Teal
        Me.DepartamentosContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartamentosContainer.BorderRadius = 0
        Me.DepartamentosContainer.BorderSize = 1
        Me.DepartamentosContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartamentosContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartamentosContainer.ColorDegradadoPLUs = False
        Me.DepartamentosContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartamentosContainer.ImagenPluHeight = 58
        Me.DepartamentosContainer.ImagenPluWidth = 58
        Me.DepartamentosContainer.Location = New System.Drawing.Point(5, 16)
        Me.DepartamentosContainer.MargenHor = 5
        Me.DepartamentosContainer.MargenVer = 5
        Me.DepartamentosContainer.Multipagina = True
        Me.DepartamentosContainer.Name = "zcont_Departamentos"
        Me.DepartamentosContainer.Pagina = 0
        Me.DepartamentosContainer.PlusConSubtitulo = False
        Me.DepartamentosContainer.SeparacionMinimaHor = 3
        Me.DepartamentosContainer.SeparacionMinimaVer = 3
        Me.DepartamentosContainer.Size = New System.Drawing.Size(248, 272)
        Me.DepartamentosContainer.TabIndex = 0
        Me.DepartamentosContainer.TabStop = False
        Me.DepartamentosContainer.TamanyoBordePLUs = 1
        Me.DepartamentosContainer.Text = "ZContenedorPLUs1"
        Me.DepartamentosContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartamentosContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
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
        Me.PlusContainer.ImagenPluHeight = 58
        Me.PlusContainer.ImagenPluWidth = 58
        Me.PlusContainer.Location = New System.Drawing.Point(5, 294)
        Me.PlusContainer.MargenHor = 5
        Me.PlusContainer.MargenVer = 5
        Me.PlusContainer.Multipagina = True
        Me.PlusContainer.Name = "zcont_PLUS"
        Me.PlusContainer.Pagina = 0
        Me.PlusContainer.PlusConSubtitulo = False
        Me.PlusContainer.SeparacionMinimaHor = 3
        Me.PlusContainer.SeparacionMinimaVer = 3
        Me.PlusContainer.Size = New System.Drawing.Size(611, 272)
        Me.PlusContainer.TabIndex = 0
        Me.PlusContainer.TabStop = False
        Me.PlusContainer.TamanyoBordePLUs = 1
        Me.PlusContainer.Text = "ZContenedorPLUs2"
        Me.PlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'PanelPlantilla
        '
        Me.PanelPlantilla.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelPlantilla.Controls.Add(Me.ZContenedorPlantilla)
        Me.PanelPlantilla.Location = New System.Drawing.Point(634, 39)
        Me.PanelPlantilla.Name = "PanelPlantilla"
        Me.PanelPlantilla.Size = New System.Drawing.Size(368, 669)
        Me.PanelPlantilla.TabIndex = 37
        '
        'ZContenedorPlantilla
        '
        Me.ZContenedorPlantilla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ZContenedorPlantilla.BackColorInterior = System.Drawing.Color.White
        Me.ZContenedorPlantilla.BorderColor = System.Drawing.Color.Black
        Me.ZContenedorPlantilla.BorderRadius = 0
        Me.ZContenedorPlantilla.BorderSize = 1
        Me.ZContenedorPlantilla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZContenedorPlantilla.ColorBordePLUs = System.Drawing.Color.Black
        Me.ZContenedorPlantilla.ColorDegradadoPLUs = False
        Me.ZContenedorPlantilla.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ZContenedorPlantilla.ImagenPluHeight = 47
        Me.ZContenedorPlantilla.ImagenPluWidth = 69
        Me.ZContenedorPlantilla.Location = New System.Drawing.Point(6, 6)
        Me.ZContenedorPlantilla.MargenHor = 0
        Me.ZContenedorPlantilla.MargenVer = 0
        Me.ZContenedorPlantilla.Multipagina = False
        Me.ZContenedorPlantilla.Name = "ZContenedorPlantilla"
        Me.ZContenedorPlantilla.Pagina = 0
        Me.ZContenedorPlantilla.PlusConSubtitulo = False
        Me.ZContenedorPlantilla.SeparacionMinimaHor = 0
        Me.ZContenedorPlantilla.SeparacionMinimaVer = 0
        Me.ZContenedorPlantilla.Size = New System.Drawing.Size(357, 657)
        Me.ZContenedorPlantilla.TabIndex = 0
        Me.ZContenedorPlantilla.TabStop = False
        Me.ZContenedorPlantilla.TamanyoBordePLUs = 1
        Me.ZContenedorPlantilla.Text = "ZContenedorPLUs1"
        Me.ZContenedorPlantilla.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ZContenedorPlantilla.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'TellaNoPestanyaGeneral
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.TellaNoPestanyaGeneral.ActiveTabAppearance = Appearance1
        Me.TellaNoPestanyaGeneral.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TellaNoPestanyaGeneral.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TellaNoPestanyaGeneral.ClientAreaAppearance = Appearance3
        Me.TellaNoPestanyaGeneral.Controls.Add(Me.TabPageInsertar)
        Me.TellaNoPestanyaGeneral.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TellaNoPestanyaGeneral.Location = New System.Drawing.Point(5, 39)
        Me.TellaNoPestanyaGeneral.MinimumSize = New System.Drawing.Size(626, 654)
        Me.TellaNoPestanyaGeneral.Name = "TellaNoPestanyaGeneral"
        Me.TellaNoPestanyaGeneral.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TellaNoPestanyaGeneral.Size = New System.Drawing.Size(626, 661)
        Me.TellaNoPestanyaGeneral.TabIndex = 36
        UltraTab2.TabPage = Me.TabPageInsertar
        UltraTab2.Text = "General"
        Me.TellaNoPestanyaGeneral.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.TellaNoPestanyaGeneral.TabStop = False
        Me.TellaNoPestanyaGeneral.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(622, 635)
        '
        'GalvoniaTemplateForm
        '
        Me.ClientSize = New System.Drawing.Size(1010, 711)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormConfigGalvoniaPlantilla"
        Me.Text = "PLANTILLA MENU CARD GALVONIA"
        Me.PanelPpal.ResumeLayout(False)
        Me.TabPageInsertar.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigGalvonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EdicionGroupBox.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelPlantilla.ResumeLayout(False)
        CType(Me.TellaNoPestanyaGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TellaNoPestanyaGeneral.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelPlantilla As System.Windows.Forms.Panel
    Friend WithEvents ZContenedorPlantilla As CapaUtil.zContenedorPLUs
    Friend WithEvents TellaNoPestanyaGeneral As CapaUtil.TellaNoPestanya
    Friend WithEvents TabPageInsertar As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BorrarButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SeleccionPlu As CapaUtil.zPLU
    Friend WithEvents PlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartamentosContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents EdicionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PlantillaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfigGalvonia As CapaDatos.DsConfigGalvonia
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DescripcionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents InicializarButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PlantillaBuscarButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
End Class
