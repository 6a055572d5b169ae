<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ImportConfigForm3
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label13 As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.CodigoTextBox = New System.Windows.Forms.TextBox()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImportDataSet = New CapaDatos.DsImportaciones2()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.AlbaCTipoTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaRouteTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaRouteButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.btn4 = New CapaUtil.TellaNoBotonBuscador()
        Me.AlbaCAlmacenTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaCProveedorTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FicheroRapportTextBox = New System.Windows.Forms.TextBox()
        Me.RapportCheckBox = New System.Windows.Forms.CheckBox()
        Me.btn1 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Label13 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(537, 511)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTextBox)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(498, 421)
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "Codigo", True))
        Me.CodigoTextBox.Location = New System.Drawing.Point(14, 3)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(69, 21)
        Me.CodigoTextBox.TabIndex = 67
        Me.CodigoTextBox.Visible = False
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "DTZensalix3"
        Me.DataBindingSource.DataSource = Me.ImportDataSet
        '
        'ImportDataSet
        '
        Me.ImportDataSet.DataSetName = "DsImportaciones2"
        Me.ImportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Label13)
        Me.GroupBox4.Controls.Add(Me.AlbaCTipoTextBox)
        Me.GroupBox4.Controls.Add(Me.AlbaRouteTextBox)
        Me.GroupBox4.Controls.Add(Me.AlbaRouteButton)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.SeriesLabel)
        Me.GroupBox4.Controls.Add(Me.btn4)
        Me.GroupBox4.Controls.Add(Me.AlbaCAlmacenTextBox)
        Me.GroupBox4.Controls.Add(Me.AlbaCProveedorTextBox)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 173)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(464, 240)
        Me.GroupBox4.TabIndex = 66
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Albaranes de Compra"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(18, 138)
        Label13.Name = "AlbaCTipoLabel"
        Label13.Size = New System.Drawing.Size(95, 15)
        Label13.TabIndex = 97
        Label13.Text = "Tipo de Albarán"
        '
        'AlbaCTipoTextBox
        '
        Me.AlbaCTipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "AlbaCTipo", True))
        Me.AlbaCTipoTextBox.Location = New System.Drawing.Point(260, 135)
        Me.AlbaCTipoTextBox.Name = "AlbaCTipoTextBox"
        Me.AlbaCTipoTextBox.Size = New System.Drawing.Size(100, 21)
        Me.AlbaCTipoTextBox.TabIndex = 98
        '
        'AlbaRouteTextBox
        '
        Me.AlbaRouteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "RutaAlbaC", True))
        Me.AlbaRouteTextBox.Location = New System.Drawing.Point(20, 199)
        Me.AlbaRouteTextBox.Name = "TextBox1"
        Me.AlbaRouteTextBox.Size = New System.Drawing.Size(382, 21)
        Me.AlbaRouteTextBox.TabIndex = 83
        '
        'AlbaRouteButton
        '
        Me.AlbaRouteButton.Location = New System.Drawing.Point(417, 199)
        Me.AlbaRouteButton.Name = "btn5"
        Me.AlbaRouteButton.Size = New System.Drawing.Size(25, 21)
        Me.AlbaRouteButton.TabIndex = 97
        Me.AlbaRouteButton.Text = "..."
        Me.AlbaRouteButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 15)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Ruta Ficheros de Albaranes"
        '
        'SeriesLabel
        '
        Me.SeriesLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "AlbaCSerie", True))
        Me.SeriesLabel.Location = New System.Drawing.Point(260, 31)
        Me.SeriesLabel.Name = "AlbaCSerieLabel1"
        Me.SeriesLabel.Size = New System.Drawing.Size(100, 21)
        Me.SeriesLabel.TabIndex = 94
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(377, 31)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(25, 21)
        Me.btn4.TabIndex = 93
        Me.btn4.Text = "..."
        Me.btn4.UseVisualStyleBackColor = True
        '
        'AlbaCAlmacenTextBox
        '
        Me.AlbaCAlmacenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "AlbaCAlmacen", True))
        Me.AlbaCAlmacenTextBox.Location = New System.Drawing.Point(239, 104)
        Me.AlbaCAlmacenTextBox.Name = "AlbaCAlmacenTextBox"
        Me.AlbaCAlmacenTextBox.Size = New System.Drawing.Size(121, 21)
        Me.AlbaCAlmacenTextBox.TabIndex = 92
        '
        'AlbaCProveedorTextBox
        '
        Me.AlbaCProveedorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "AlbaCProveedor", True))
        Me.AlbaCProveedorTextBox.Location = New System.Drawing.Point(195, 68)
        Me.AlbaCProveedorTextBox.Name = "AlbaCProveedorTextBox"
        Me.AlbaCProveedorTextBox.Size = New System.Drawing.Size(165, 21)
        Me.AlbaCProveedorTextBox.TabIndex = 91
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 15)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Serie del Albarán de Compra"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 15)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Código del Proveedor"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 15)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Código del Almacén"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.FicheroRapportTextBox)
        Me.GroupBox1.Controls.Add(Me.RapportCheckBox)
        Me.GroupBox1.Controls.Add(Me.btn1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 135)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rapport"
        '
        'FicheroRapportTextBox
        '
        Me.FicheroRapportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "FicheroRapport", True))
        Me.FicheroRapportTextBox.Location = New System.Drawing.Point(20, 96)
        Me.FicheroRapportTextBox.Name = "FicheroRapportTextBox"
        Me.FicheroRapportTextBox.Size = New System.Drawing.Size(382, 21)
        Me.FicheroRapportTextBox.TabIndex = 82
        '
        'RapportCheckBox
        '
        Me.RapportCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DataBindingSource, "Rapport", True))
        Me.RapportCheckBox.Location = New System.Drawing.Point(181, 25)
        Me.RapportCheckBox.Name = "RapportCheckBox"
        Me.RapportCheckBox.Size = New System.Drawing.Size(22, 24)
        Me.RapportCheckBox.TabIndex = 81
        Me.RapportCheckBox.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(417, 97)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(25, 21)
        Me.btn1.TabIndex = 80
        Me.btn1.Text = "..."
        Me.btn1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 15)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Ruta Fichero de Rapport"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 15)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Crear Fichero de Rapport"
        '
        'TabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance1
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance3
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.TabControl.Location = New System.Drawing.Point(12, 49)
        Me.TabControl.Name = "UltraTabControl2"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.TabControl.Size = New System.Drawing.Size(502, 447)
        Me.TabControl.TabIndex = 37
        Appearance4.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance4
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Parámetros de Configuración"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(498, 421)
        '
        'ImportConfigForm3
        '
        Me.ClientSize = New System.Drawing.Size(537, 511)
        Me.Name = "FormConfigImportZensalix3"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents FileOpenDialog As OpenFileDialog
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CodigoTextBox As TextBox
    Friend WithEvents DataBindingSource As BindingSource
    Friend WithEvents ImportDataSet As CapaDatos.DsImportaciones2
    Friend WithEvents FicheroRapportTextBox As TextBox
    Friend WithEvents RapportCheckBox As CheckBox
    Friend WithEvents btn4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlbaCAlmacenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbaCProveedorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeriesLabel As Label
    Friend WithEvents AlbaRouteTextBox As TextBox
    Friend WithEvents AlbaRouteButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label4 As Label
    Friend WithEvents AlbaCTipoTextBox As System.Windows.Forms.TextBox
End Class
