<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FichaSaludForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.QuestionGrid = New CapaUtil.TellaNoGrid()
        Me.RelationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFichaSalud = New CapaDatos.DsFichaSalud()
        Me.txt_descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.CodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.FichasTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.QuestionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.QuestionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFichaSalud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FichasTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FichasTabs.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        CType(Me.QuestionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FichasTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(780, 545)
        Me.PanelPpal.Controls.SetChildIndex(Me.FichasTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(764, 465)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.QuestionGrid)
        Me.GroupBox1.Controls.Add(Me.txt_descripcion)
        Me.GroupBox1.Controls.Add(Me.CodeEditor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CodeSearchButton)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(751, 458)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'QuestionGrid
        '
        Me.QuestionGrid.ArribaAbajo = False
        Me.QuestionGrid.AsignarLayoutEdicion = True
        Me.QuestionGrid.AsignarLayoutLectura = False
        Me.QuestionGrid.BloquearEdicion = False
        Me.QuestionGrid.DataSource = Me.RelationBindingSource
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionGrid.DisplayLayout.Appearance = Appearance35
        UltraGridColumn44.Header.VisiblePosition = 0
        UltraGridColumn45.Header.VisiblePosition = 1
        UltraGridColumn46.Header.VisiblePosition = 2
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn44, UltraGridColumn45, UltraGridColumn46})
        Me.QuestionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.QuestionGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.QuestionGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance29.ForeColor = System.Drawing.Color.Black
        Me.QuestionGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.QuestionGrid.DisplayLayout.Override.FixedRowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.QuestionGrid.DisplayLayout.Override.HeaderAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.QuestionGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionGrid.DisplayLayout.Override.RowAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance34
        Appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance38
        Me.QuestionGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.QuestionGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuestionGrid.Location = New System.Drawing.Point(9, 70)
        Me.QuestionGrid.Name = "ug_preguntas"
        Me.QuestionGrid.Size = New System.Drawing.Size(735, 382)
        Me.QuestionGrid.TabIndex = 87
        '
        'RelationBindingSource
        '
        Me.RelationBindingSource.DataMember = "FK_FichaSalud_Preguntas_FichaSalud_Cabecera"
        Me.RelationBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "FichaSalud_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DsFichaSalud
        '
        'DsFichaSalud
        '
        Me.DsFichaSalud.DataSetName = "DsFichaSalud"
        Me.DsFichaSalud.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt_descripcion
        '
        Me.txt_descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.txt_descripcion.Location = New System.Drawing.Point(246, 17)
        Me.txt_descripcion.Name = "txt_descripcion"
        Me.txt_descripcion.Size = New System.Drawing.Size(498, 22)
        Me.txt_descripcion.TabIndex = 86
        '
        'CodeEditor
        '
        Me.CodeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.CodeEditor.Location = New System.Drawing.Point(54, 17)
        Me.CodeEditor.Name = "txt_codigo"
        Me.CodeEditor.Size = New System.Drawing.Size(59, 22)
        Me.CodeEditor.TabIndex = 85
        Me.CodeEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 15)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Definición Preguntas"
        '
        'CodeSearchButton
        '
        Me.CodeSearchButton.CausesValidation = False
        Me.CodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodeSearchButton.Cfg04_WhereSQL = ""
        Me.CodeSearchButton.Cfg05_OrderBySQL = ""
        Me.CodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeSearchButton.Location = New System.Drawing.Point(119, 17)
        Me.CodeSearchButton.Name = "btn_CodigoBuscar"
        Me.CodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.CodeSearchButton.TabIndex = 80
        Me.CodeSearchButton.TabStop = False
        Me.CodeSearchButton.Text = "..."
        Me.CodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodeSearchButton.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(6, 21)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 76
        Me.LblCodigo.Text = "Código"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(165, 21)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 78
        Me.LblDescripcion.Text = "Descripción"
        '
        'FichasTabs
        '
        Appearance39.BackColor = System.Drawing.Color.White
        Me.FichasTabs.ActiveTabAppearance = Appearance39
        Me.FichasTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance42.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance42.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance42.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance42.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance42.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FichasTabs.Appearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.White
        Appearance43.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance43.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance43.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance43.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance43.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FichasTabs.ClientAreaAppearance = Appearance43
        Me.FichasTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.FichasTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.FichasTabs.Location = New System.Drawing.Point(7, 47)
        Me.FichasTabs.Name = "ut_fichas"
        Me.FichasTabs.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.FichasTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.FichasTabs.Size = New System.Drawing.Size(768, 491)
        Me.FichasTabs.TabIndex = 31
        UltraTab10.TabPage = Me.UltraTabPageControl1
        UltraTab10.Text = "Fichas"
        Me.FichasTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab10})
        Me.FichasTabs.TabStop = False
        Me.FichasTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(764, 465)
        '
        'QuestionBindingSource
        '
        Me.QuestionBindingSource.DataMember = "FichaSalud_Preguntas"
        Me.QuestionBindingSource.DataSource = Me.DsFichaSalud
        '
        'FormFichaSalud
        '
        Me.ClientSize = New System.Drawing.Size(780, 545)
        Me.Name = "FormFichaSalud"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.QuestionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFichaSalud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FichasTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FichasTabs.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        CType(Me.QuestionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FichasTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txt_descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderBindingSource As BindingSource
    Friend WithEvents DsFichaSalud As CapaDatos.DsFichaSalud
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As Label
    Friend WithEvents QuestionBindingSource As BindingSource
    Friend WithEvents QuestionGrid As CapaUtil.TellaNoGrid
    Friend WithEvents RelationBindingSource As BindingSource
End Class
