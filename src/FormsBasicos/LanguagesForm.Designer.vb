<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class LanguagesForm
    Inherits CapaUtil.zFormBase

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
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BrowseFlagButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CodigoIdioma_GMV = New CapaUtil.TellaNoEditorNumerico()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LanguagesDataSet = New CapaDatos.DsIdiomas()
        Me.Ruta_Bandera_IdiomaLabel1 = New System.Windows.Forms.Label()
        Me.Ruta_Bandera_Idioma = New CapaUtil.TellaNoEditorTexto()
        Me.Ruta_Bandera_IdiomazPLU = New CapaUtil.zPLU()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CodigoIdioma_GMV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguagesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_Bandera_Idioma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(724, 302)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(706, 221)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(7, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(691, 32)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "El idioma 1 será el idioma principal de la aplicación."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.BrowseFlagButton)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.CodigoIdioma_GMV)
        Me.GroupBox2.Controls.Add(Me.Ruta_Bandera_IdiomaLabel1)
        Me.GroupBox2.Controls.Add(Me.Ruta_Bandera_Idioma)
        Me.GroupBox2.Controls.Add(Me.Ruta_Bandera_IdiomazPLU)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 172)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'BrowseFlagButton
        '
        Me.BrowseFlagButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseFlagButton.Location = New System.Drawing.Point(569, 100)
        Me.BrowseFlagButton.Name = "BuscarBandera1"
        Me.BrowseFlagButton.Size = New System.Drawing.Size(36, 22)
        Me.BrowseFlagButton.TabIndex = 412
        Me.BrowseFlagButton.Text = "..."
        Me.BrowseFlagButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(34, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 15)
        Me.Label1.TabIndex = 410
        Me.Label1.Text = "Código idioma Gm Vending para Pantalla de Cobros"
        '
        'CodigoIdioma_GMV
        '
        Me.CodigoIdioma_GMV.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource, "CodigoIdioma_GMV", True))
        Me.CodigoIdioma_GMV.Location = New System.Drawing.Point(355, 133)
        Me.CodigoIdioma_GMV.Name = "CodigoIdioma_GMV"
        Me.CodigoIdioma_GMV.Size = New System.Drawing.Size(56, 22)
        Me.CodigoIdioma_GMV.TabIndex = 409
        Me.CodigoIdioma_GMV.Value = Nothing
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "Idiomas"
        Me.BindingSource.DataSource = Me.LanguagesDataSet
        '
        'LanguagesDataSet
        '
        Me.LanguagesDataSet.DataSetName = "DsIdiomas"
        Me.LanguagesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ruta_Bandera_IdiomaLabel1
        '
        Me.Ruta_Bandera_IdiomaLabel1.AutoSize = True
        Me.Ruta_Bandera_IdiomaLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Ruta_Bandera_IdiomaLabel1.Location = New System.Drawing.Point(34, 104)
        Me.Ruta_Bandera_IdiomaLabel1.Name = "Ruta_Bandera_IdiomaLabel1"
        Me.Ruta_Bandera_IdiomaLabel1.Size = New System.Drawing.Size(125, 15)
        Me.Ruta_Bandera_IdiomaLabel1.TabIndex = 82
        Me.Ruta_Bandera_IdiomaLabel1.Text = "Ruta Bandera Idioma"
        '
        'Ruta_Bandera_Idioma
        '
        Me.Ruta_Bandera_Idioma.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource, "Ruta_Bandera_Idioma", True))
        Me.Ruta_Bandera_Idioma.Location = New System.Drawing.Point(179, 100)
        Me.Ruta_Bandera_Idioma.Name = "Ruta_Bandera_Idioma"
        Me.Ruta_Bandera_Idioma.Size = New System.Drawing.Size(385, 22)
        Me.Ruta_Bandera_Idioma.TabIndex = 83
        '
        'Ruta_Bandera_IdiomazPLU
        '
        Me.Ruta_Bandera_IdiomazPLU.AltoImagen = 20
        Me.Ruta_Bandera_IdiomazPLU.AnchoImagen = 40
        Me.Ruta_Bandera_IdiomazPLU.Codigo = ""
        Me.Ruta_Bandera_IdiomazPLU.ColorBorde = System.Drawing.Color.Black
        Me.Ruta_Bandera_IdiomazPLU.ColorDegradado = False
        Me.Ruta_Bandera_IdiomazPLU.ColorFondo = System.Drawing.Color.White
        Me.Ruta_Bandera_IdiomazPLU.ColorFondoOle = 16777215
        Me.Ruta_Bandera_IdiomazPLU.ColorLetra = System.Drawing.Color.White
        Me.Ruta_Bandera_IdiomazPLU.ColorLetraOle = CType(16777215, Long)
        Me.Ruta_Bandera_IdiomazPLU.ColorSubtitulo = System.Drawing.Color.Transparent
        Me.Ruta_Bandera_IdiomazPLU.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.BindingSource, "Ruta_Bandera_Idioma", True))
        Me.Ruta_Bandera_IdiomazPLU.Deshabilitado = False
        Me.Ruta_Bandera_IdiomazPLU.Enabled = False
        Me.Ruta_Bandera_IdiomazPLU.IndiceEnContenedor = -1
        Me.Ruta_Bandera_IdiomazPLU.Location = New System.Drawing.Point(611, 101)
        Me.Ruta_Bandera_IdiomazPLU.Name = "Ruta_Bandera_IdiomazPLU"
        Me.Ruta_Bandera_IdiomazPLU.Size = New System.Drawing.Size(40, 20)
        Me.Ruta_Bandera_IdiomazPLU.Subtitulo = False
        Me.Ruta_Bandera_IdiomazPLU.TabIndex = 0
        Me.Ruta_Bandera_IdiomazPLU.TabStop = False
        Me.Ruta_Bandera_IdiomazPLU.TamanyoBorde = 1
        Me.Ruta_Bandera_IdiomazPLU.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(179, 64)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(472, 22)
        Me.Descripcion.TabIndex = 81
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(179, 32)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(241, 32)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 78
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(34, 36)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(34, 68)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance2.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(710, 247)
        Me.MainTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(706, 221)
        '
        'FormIdiomas
        '
        Me.ClientSize = New System.Drawing.Size(724, 302)
        Me.Name = "FormIdiomas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CodigoIdioma_GMV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguagesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_Bandera_Idioma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LanguagesDataSet As CapaDatos.DsIdiomas
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ruta_Bandera_IdiomazPLU As CapaUtil.zPLU
    Friend WithEvents Ruta_Bandera_Idioma As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Ruta_Bandera_IdiomaLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CodigoIdioma_GMV As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BrowseFlagButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
