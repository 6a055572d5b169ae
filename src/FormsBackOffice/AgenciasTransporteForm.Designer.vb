<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgenciasTransporteForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.AgenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgenciasDataSet = New CapaDatos_Gestion.DsAgenciasTransporte()
        Me.MtoPoblacionesButton = New CapaUtil.TellaNoBotonMto()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DireccionLabel = New System.Windows.Forms.Label()
        Me.CodigoPostalSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.E_MailLabel = New System.Windows.Forms.Label()
        Me.Telefono1Label = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono1 = New CapaUtil.TellaNoEditorTexto()
        Me.Responsable = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono2 = New CapaUtil.TellaNoEditorTexto()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.NombreLabel = New System.Windows.Forms.Label()
        Me.PoblacionLabel = New System.Windows.Forms.Label()
        Me.Codigo_PostalLabel = New System.Windows.Forms.Label()
        Me.Telefono2Label = New System.Windows.Forms.Label()
        Me.ResponsableLabel = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.Fax = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgenciasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgenciasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Responsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(743, 497)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox2)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(675, 387)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.MtoPoblacionesButton)
        Me.GroupBox2.Controls.Add(Me.CodigoLabel)
        Me.GroupBox2.Controls.Add(Me.DireccionLabel)
        Me.GroupBox2.Controls.Add(Me.CodigoPostalSearchButton)
        Me.GroupBox2.Controls.Add(Me.E_MailLabel)
        Me.GroupBox2.Controls.Add(Me.Telefono1Label)
        Me.GroupBox2.Controls.Add(Me.E_Mail)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.Direccion)
        Me.GroupBox2.Controls.Add(Me.Telefono1)
        Me.GroupBox2.Controls.Add(Me.Responsable)
        Me.GroupBox2.Controls.Add(Me.Telefono2)
        Me.GroupBox2.Controls.Add(Me.FaxLabel)
        Me.GroupBox2.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox2.Controls.Add(Me.NombreLabel)
        Me.GroupBox2.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox2.Controls.Add(Me.Codigo_PostalLabel)
        Me.GroupBox2.Controls.Add(Me.Telefono2Label)
        Me.GroupBox2.Controls.Add(Me.ResponsableLabel)
        Me.GroupBox2.Controls.Add(Me.Observaciones)
        Me.GroupBox2.Controls.Add(Me.Fax)
        Me.GroupBox2.Controls.Add(Me.Poblacion)
        Me.GroupBox2.Controls.Add(Me.Nombre)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 355)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(127, 21)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 22)
        Me.Codigo.TabIndex = 401
        Me.Codigo.Value = Nothing
        '
        'AgenciasBindingSource
        '
        Me.AgenciasBindingSource.DataMember = "Agencias_Transporte"
        Me.AgenciasBindingSource.DataSource = Me.AgenciasDataSet
        '
        'AgenciasDataSet
        '
        Me.AgenciasDataSet.DataSetName = "DsAgenciasTransporte"
        Me.AgenciasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MtoPoblacionesButton
        '
        Me.MtoPoblacionesButton.CausesValidation = False
        Me.MtoPoblacionesButton.Cfg01_ControlEnlace = Nothing
        Me.MtoPoblacionesButton.Cfg02_FormMto = Nothing
        Me.MtoPoblacionesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoPoblacionesButton.Location = New System.Drawing.Point(279, 103)
        Me.MtoPoblacionesButton.Name = "MtoPoblaciones"
        Me.MtoPoblacionesButton.Size = New System.Drawing.Size(35, 20)
        Me.MtoPoblacionesButton.TabIndex = 398
        Me.MtoPoblacionesButton.TabStop = False
        Me.MtoPoblacionesButton.Text = ">>"
        Me.MtoPoblacionesButton.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(29, 25)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'DireccionLabel
        '
        Me.DireccionLabel.AutoSize = True
        Me.DireccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionLabel.Location = New System.Drawing.Point(29, 79)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionLabel.TabIndex = 4
        Me.DireccionLabel.Text = "Dirección"
        '
        'CodigoPostalSearchButton
        '
        Me.CodigoPostalSearchButton.CausesValidation = False
        Me.CodigoPostalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodigoPostalSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodigoPostalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodigoPostalSearchButton.Cfg04_WhereSQL = ""
        Me.CodigoPostalSearchButton.Cfg05_OrderBySQL = ""
        Me.CodigoPostalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodigoPostalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPostalSearchButton.Location = New System.Drawing.Point(238, 103)
        Me.CodigoPostalSearchButton.Name = "CPBuscar"
        Me.CodigoPostalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.CodigoPostalSearchButton.TabIndex = 397
        Me.CodigoPostalSearchButton.TabStop = False
        Me.CodigoPostalSearchButton.Text = "..."
        Me.CodigoPostalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoPostalSearchButton.UseVisualStyleBackColor = True
        '
        'E_MailLabel
        '
        Me.E_MailLabel.AutoSize = True
        Me.E_MailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_MailLabel.Location = New System.Drawing.Point(29, 212)
        Me.E_MailLabel.Name = "E_MailLabel"
        Me.E_MailLabel.Size = New System.Drawing.Size(41, 15)
        Me.E_MailLabel.TabIndex = 16
        Me.E_MailLabel.Text = "E-Mail"
        '
        'Telefono1Label
        '
        Me.Telefono1Label.AutoSize = True
        Me.Telefono1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono1Label.Location = New System.Drawing.Point(29, 158)
        Me.Telefono1Label.Name = "Telefono1Label"
        Me.Telefono1Label.Size = New System.Drawing.Size(65, 15)
        Me.Telefono1Label.TabIndex = 10
        Me.Telefono1Label.Text = "Teléfono 1"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(127, 208)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(465, 22)
        Me.E_Mail.TabIndex = 17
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(189, 21)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 78
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(127, 75)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(465, 22)
        Me.Direccion.TabIndex = 5
        '
        'Telefono1
        '
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Telefono1", True))
        Me.Telefono1.Location = New System.Drawing.Point(127, 154)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(141, 22)
        Me.Telefono1.TabIndex = 11
        '
        'Responsable
        '
        Me.Responsable.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Responsable", True))
        Me.Responsable.Location = New System.Drawing.Point(127, 235)
        Me.Responsable.Name = "Responsable"
        Me.Responsable.Size = New System.Drawing.Size(465, 22)
        Me.Responsable.TabIndex = 19
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(451, 154)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(141, 22)
        Me.Telefono2.TabIndex = 13
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.Location = New System.Drawing.Point(29, 185)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 15)
        Me.FaxLabel.TabIndex = 14
        Me.FaxLabel.Text = "Fax"
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesLabel.Location = New System.Drawing.Point(29, 266)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 20
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(29, 52)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(52, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Nombre"
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(29, 133)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionLabel.TabIndex = 8
        Me.PoblacionLabel.Text = "Población"
        '
        'Codigo_PostalLabel
        '
        Me.Codigo_PostalLabel.AutoSize = True
        Me.Codigo_PostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_PostalLabel.Location = New System.Drawing.Point(29, 106)
        Me.Codigo_PostalLabel.Name = "Codigo_PostalLabel"
        Me.Codigo_PostalLabel.Size = New System.Drawing.Size(85, 15)
        Me.Codigo_PostalLabel.TabIndex = 6
        Me.Codigo_PostalLabel.Text = "Código Postal"
        '
        'Telefono2Label
        '
        Me.Telefono2Label.AutoSize = True
        Me.Telefono2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono2Label.Location = New System.Drawing.Point(369, 158)
        Me.Telefono2Label.Name = "Telefono2Label"
        Me.Telefono2Label.Size = New System.Drawing.Size(65, 15)
        Me.Telefono2Label.TabIndex = 12
        Me.Telefono2Label.Text = "Teléfono 2"
        '
        'ResponsableLabel
        '
        Me.ResponsableLabel.AutoSize = True
        Me.ResponsableLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResponsableLabel.Location = New System.Drawing.Point(29, 239)
        Me.ResponsableLabel.Name = "ResponsableLabel"
        Me.ResponsableLabel.Size = New System.Drawing.Size(81, 15)
        Me.ResponsableLabel.TabIndex = 18
        Me.ResponsableLabel.Text = "Responsable"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(127, 266)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(465, 67)
        Me.Observaciones.TabIndex = 21
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(127, 181)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(141, 22)
        Me.Fax.TabIndex = 15
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(127, 129)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(465, 22)
        Me.Poblacion.TabIndex = 9
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(127, 48)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(465, 22)
        Me.Nombre.TabIndex = 3
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(29, 54)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(679, 413)
        Me.MainTabControl.TabIndex = 32
        UltraTab2.TabPage = Me.GeneralTabPage
        UltraTab2.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(675, 387)
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgenciasBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(127, 102)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 402
        '
        'AgenciasTransporteForm
        '
        Me.ClientSize = New System.Drawing.Size(743, 497)
        Me.Name = "FormAgenciasTransporte"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgenciasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgenciasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Responsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AgenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgenciasDataSet As CapaDatos_Gestion.DsAgenciasTransporte
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Responsable As CapaUtil.TellaNoEditorTexto
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fax As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoPoblacionesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoPostalSearchButton As CapaUtil.TellaNoBotonBuscador
    Private WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label
    Private WithEvents ResponsableLabel As System.Windows.Forms.Label
    Private WithEvents NombreLabel As System.Windows.Forms.Label
    Private WithEvents E_MailLabel As System.Windows.Forms.Label
    Private WithEvents DireccionLabel As System.Windows.Forms.Label
    Private WithEvents FaxLabel As System.Windows.Forms.Label
    Private WithEvents Codigo_PostalLabel As System.Windows.Forms.Label
    Private WithEvents PoblacionLabel As System.Windows.Forms.Label
    Private WithEvents Telefono1Label As System.Windows.Forms.Label
    Friend WithEvents Telefono2Label As System.Windows.Forms.Label
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
End Class
