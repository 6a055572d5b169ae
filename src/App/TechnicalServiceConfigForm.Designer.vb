<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TechnicalServiceConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
		Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Texto = New CapaUtil.TellaNoEditorTexto
		Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ConfigDataSet = New CapaDatos.DsConfigServicioTecnico
		Me.Label1 = New System.Windows.Forms.Label
		Me.TitleEditor = New CapaUtil.TellaNoEditorTexto
		Me.ImageSearchButton = New CapaUtil.TellaNoBotonClick
		Me.Label5 = New System.Windows.Forms.Label
		Me.RutaImagen = New CapaUtil.TellaNoEditorTexto
		Me.Activar = New CapaUtil.TellaNoEditorCheck
		Me.MainTabs = New CapaUtil.TellaNoPestanya
		Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
		Me.Codigo = New CapaUtil.TellaNoEditorNumerico
		Me.Label2 = New System.Windows.Forms.Label
		Me.PanelPpal.SuspendLayout()
		Me.UltraTabPageControl1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.Texto, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TitleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RutaImagen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainTabs.SuspendLayout()
		CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.Codigo)
		Me.PanelPpal.Controls.Add(Me.MainTabs)
		Me.PanelPpal.Size = New System.Drawing.Size(861, 533)
		Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
		Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
		'
		'UltraTabPageControl1
		'
		Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
		Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
		Me.UltraTabPageControl1.Margin = New System.Windows.Forms.Padding(4)
		Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
		Me.UltraTabPageControl1.Size = New System.Drawing.Size(829, 427)
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.White
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.Texto)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.TitleEditor)
		Me.GroupBox1.Controls.Add(Me.ImageSearchButton)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.RutaImagen)
		Me.GroupBox1.Controls.Add(Me.Activar)
		Me.GroupBox1.Location = New System.Drawing.Point(39, 24)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(752, 378)
		Me.GroupBox1.TabIndex = 53
		Me.GroupBox1.TabStop = False
		'
		'Texto
		'
		Me.Texto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Texto", True))
		Me.Texto.Location = New System.Drawing.Point(129, 160)
		Me.Texto.Multiline = True
		Me.Texto.Name = "Texto"
		Me.Texto.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
		Me.Texto.Size = New System.Drawing.Size(542, 197)
		Me.Texto.TabIndex = 12
		'
		'ConfigBindingSource
		'
		Me.ConfigBindingSource.DataMember = "DtConfigServTec"
		Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
		'
		'ConfigDataSet
		'
		Me.ConfigDataSet.DataSetName = "DsConfigServicioTecnico"
		Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(37, 125)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(78, 15)
		Me.Label1.TabIndex = 11
		Me.Label1.Text = "Ruta Imagen"
		'
		'TitleEditor
		'
		Me.TitleEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Titulo_Boton", True))
		Me.TitleEditor.Location = New System.Drawing.Point(129, 84)
		Me.TitleEditor.Name = "Titulo"
		Me.TitleEditor.Size = New System.Drawing.Size(244, 22)
		Me.TitleEditor.TabIndex = 10
		'
		'ImageSearchButton
		'
		Me.ImageSearchButton.BackColor = System.Drawing.Color.Transparent
		Me.ImageSearchButton.CausesValidation = False
		Me.ImageSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ImageSearchButton.Location = New System.Drawing.Point(677, 122)
		Me.ImageSearchButton.Name = "ImagenBuscar"
		Me.ImageSearchButton.Size = New System.Drawing.Size(42, 22)
		Me.ImageSearchButton.TabIndex = 9
		Me.ImageSearchButton.TabStop = False
		Me.ImageSearchButton.Text = "..."
		Me.ImageSearchButton.UseVisualStyleBackColor = True
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(37, 87)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(74, 15)
		Me.Label5.TabIndex = 7
		Me.Label5.Text = "Título Botón"
		'
		'RutaImagen
		'
		Me.RutaImagen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Ruta_Imagen", True))
		Me.RutaImagen.Location = New System.Drawing.Point(129, 122)
		Me.RutaImagen.Name = "RutaImagen"
		Me.RutaImagen.Size = New System.Drawing.Size(542, 22)
		Me.RutaImagen.TabIndex = 8
		'
		'Activar
		'
		Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
		Appearance1.FontData.BoldAsString = "True"
		Me.Activar.Appearance = Appearance1
		Me.Activar.BackColor = System.Drawing.Color.Transparent
		Me.Activar.BitAsociado = 0
		Me.Activar.BloquearEdicion = False
		Appearance2.FontData.BoldAsString = "True"
		Me.Activar.CheckedAppearance = Appearance2
		Me.Activar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activo", True))
		Me.Activar.Location = New System.Drawing.Point(40, 43)
		Me.Activar.Name = "Activar"
		Me.Activar.Size = New System.Drawing.Size(109, 20)
		Me.Activar.TabIndex = 6
		Me.Activar.Text = "Activar"
		'
		'MainTabs
		'
		Appearance6.BackColor = System.Drawing.Color.White
		Me.MainTabs.ActiveTabAppearance = Appearance6
		Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
		Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Disabled
		Appearance7.BorderAlpha = Infragistics.Win.Alpha.Disabled
		Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Disabled
		Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Disabled
		Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Disabled
		Me.MainTabs.Appearance = Appearance7
		Appearance8.BackColor = System.Drawing.Color.White
		Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Disabled
		Appearance8.BorderAlpha = Infragistics.Win.Alpha.Disabled
		Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Disabled
		Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Disabled
		Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Disabled
		Me.MainTabs.ClientAreaAppearance = Appearance8
		Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
		Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
		Me.MainTabs.Location = New System.Drawing.Point(13, 59)
		Me.MainTabs.Margin = New System.Windows.Forms.Padding(4)
		Me.MainTabs.Name = "TellaNoPestanya1"
		Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
		Me.MainTabs.Size = New System.Drawing.Size(833, 453)
		Me.MainTabs.TabIndex = 53
		UltraTab3.TabPage = Me.UltraTabPageControl1
		UltraTab3.Text = "General"
		Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3})
		Me.MainTabs.TabStop = False
		Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
		'
		'UltraTabSharedControlsPage1
		'
		Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
		Me.UltraTabSharedControlsPage1.Margin = New System.Windows.Forms.Padding(4)
		Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
		Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(829, 427)
		'
		'Codigo
		'
		Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
		Me.Codigo.Location = New System.Drawing.Point(695, 43)
		Me.Codigo.Name = "Codigo"
		Me.Codigo.Size = New System.Drawing.Size(67, 22)
		Me.Codigo.TabIndex = 54
		Me.Codigo.Value = Nothing
		Me.Codigo.Visible = False
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(37, 162)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(38, 15)
		Me.Label2.TabIndex = 13
		Me.Label2.Text = "Texto"
		'
		'FormConfigServicioTecnico
		'
		Me.ClientSize = New System.Drawing.Size(861, 533)
		Me.Name = "FormConfigServicioTecnico"
		Me.PanelPpal.ResumeLayout(False)
		Me.PanelPpal.PerformLayout()
		Me.UltraTabPageControl1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.Texto, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TitleEditor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RutaImagen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainTabs.ResumeLayout(False)
		CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
	Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
	Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Activar As CapaUtil.TellaNoEditorCheck
	Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents TitleEditor As CapaUtil.TellaNoEditorTexto
	Friend WithEvents ImageSearchButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents RutaImagen As CapaUtil.TellaNoEditorTexto
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Texto As CapaUtil.TellaNoEditorTexto
	Friend WithEvents ConfigDataSet As CapaDatos.DsConfigServicioTecnico
	Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
