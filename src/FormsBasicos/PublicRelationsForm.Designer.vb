<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PublicRelationsForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto
        Me.PublicRelationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRelacionesPublicas = New CapaDatos.DsRelacionesPublicas
        Me.Comision = New CapaUtil.TellaNoEditorNumerico
        Me.Nif = New CapaUtil.TellaNoEditorTexto
        Me.Telefono2 = New CapaUtil.TellaNoEditorTexto
        Me.Telefono1 = New CapaUtil.TellaNoEditorTexto
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.Direccion = New CapaUtil.TellaNoEditorTexto
        Me.Nombre = New CapaUtil.TellaNoEditorTexto
        Me.PoblacionesButton = New CapaUtil.TellaNoBotonMto
        Me.CodigoPostalSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.ObservacionesLabel = New System.Windows.Forms.Label
        Me.ComisionLabel = New System.Windows.Forms.Label
        Me.NifLabel = New System.Windows.Forms.Label
        Me.Telefono2Label = New System.Windows.Forms.Label
        Me.Telefono1Label = New System.Windows.Forms.Label
        Me.PoblacionLabel = New System.Windows.Forms.Label
        Me.Codigo_PostalLabel = New System.Windows.Forms.Label
        Me.DireccionLabel = New System.Windows.Forms.Label
        Me.NombreLabel = New System.Windows.Forms.Label
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PublicRelationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRelacionesPublicas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 523)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(712, 420)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.Observaciones)
        Me.GroupBox1.Controls.Add(Me.Comision)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.Telefono2)
        Me.GroupBox1.Controls.Add(Me.Telefono1)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.PoblacionesButton)
        Me.GroupBox1.Controls.Add(Me.CodigoPostalSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox1.Controls.Add(Me.ComisionLabel)
        Me.GroupBox1.Controls.Add(Me.NifLabel)
        Me.GroupBox1.Controls.Add(Me.Telefono2Label)
        Me.GroupBox1.Controls.Add(Me.Telefono1Label)
        Me.GroupBox1.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox1.Controls.Add(Me.Codigo_PostalLabel)
        Me.GroupBox1.Controls.Add(Me.DireccionLabel)
        Me.GroupBox1.Controls.Add(Me.NombreLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(658, 346)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(156, 245)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(471, 74)
        Me.Observaciones.TabIndex = 411
        '
        'PublicRelationsBindingSource
        '
        Me.PublicRelationsBindingSource.DataMember = "Relaciones_Publicas"
        Me.PublicRelationsBindingSource.DataSource = Me.DsRelacionesPublicas
        '
        'DsRelacionesPublicas
        '
        Me.DsRelacionesPublicas.DataSetName = "DsRelacionesPublicas"
        Me.DsRelacionesPublicas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Comision
        '
        Me.Comision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Comision", True))
        Me.Comision.Location = New System.Drawing.Point(156, 218)
        Me.Comision.Name = "Comision"
        Me.Comision.Size = New System.Drawing.Size(50, 22)
        Me.Comision.TabIndex = 410
        Me.Comision.Value = Nothing
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(156, 191)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(151, 22)
        Me.Nif.TabIndex = 409
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(476, 164)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(151, 22)
        Me.Telefono2.TabIndex = 408
        '
        'Telefono1
        '
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Telefono1", True))
        Me.Telefono1.Location = New System.Drawing.Point(156, 164)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(151, 22)
        Me.Telefono1.TabIndex = 407
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(156, 137)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(471, 22)
        Me.Poblacion.TabIndex = 406
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(156, 83)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(471, 22)
        Me.Direccion.TabIndex = 404
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(156, 56)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(471, 22)
        Me.Nombre.TabIndex = 403
        '
        'PoblacionesButton
        '
        Me.PoblacionesButton.CausesValidation = False
        Me.PoblacionesButton.Cfg01_ControlEnlace = Nothing
        Me.PoblacionesButton.Cfg02_FormMto = Nothing
        Me.PoblacionesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionesButton.Location = New System.Drawing.Point(303, 110)
        Me.PoblacionesButton.Name = "MtoPoblaciones"
        Me.PoblacionesButton.Size = New System.Drawing.Size(35, 20)
        Me.PoblacionesButton.TabIndex = 401
        Me.PoblacionesButton.TabStop = False
        Me.PoblacionesButton.Text = ">>"
        Me.PoblacionesButton.UseVisualStyleBackColor = True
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
        Me.CodigoPostalSearchButton.Location = New System.Drawing.Point(262, 110)
        Me.CodigoPostalSearchButton.Name = "CPBuscar"
        Me.CodigoPostalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.CodigoPostalSearchButton.TabIndex = 400
        Me.CodigoPostalSearchButton.TabStop = False
        Me.CodigoPostalSearchButton.Text = "..."
        Me.CodigoPostalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoPostalSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(234, 29)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesLabel.Location = New System.Drawing.Point(9, 246)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 20
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'ComisionLabel
        '
        Me.ComisionLabel.AutoSize = True
        Me.ComisionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComisionLabel.Location = New System.Drawing.Point(9, 221)
        Me.ComisionLabel.Name = "ComisionLabel"
        Me.ComisionLabel.Size = New System.Drawing.Size(116, 15)
        Me.ComisionLabel.TabIndex = 16
        Me.ComisionLabel.Text = "Tipo Comisión (0-5)"
        '
        'NifLabel
        '
        Me.NifLabel.AutoSize = True
        Me.NifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifLabel.Location = New System.Drawing.Point(9, 193)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(32, 15)
        Me.NifLabel.TabIndex = 14
        Me.NifLabel.Text = "N.I.F."
        '
        'Telefono2Label
        '
        Me.Telefono2Label.AutoSize = True
        Me.Telefono2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono2Label.Location = New System.Drawing.Point(394, 166)
        Me.Telefono2Label.Name = "Telefono2Label"
        Me.Telefono2Label.Size = New System.Drawing.Size(64, 15)
        Me.Telefono2Label.TabIndex = 12
        Me.Telefono2Label.Text = "Telélono 2"
        '
        'Telefono1Label
        '
        Me.Telefono1Label.AutoSize = True
        Me.Telefono1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono1Label.Location = New System.Drawing.Point(9, 166)
        Me.Telefono1Label.Name = "Telefono1Label"
        Me.Telefono1Label.Size = New System.Drawing.Size(65, 15)
        Me.Telefono1Label.TabIndex = 10
        Me.Telefono1Label.Text = "Teléfono 1"
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(9, 139)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionLabel.TabIndex = 8
        Me.PoblacionLabel.Text = "Población"
        '
        'Codigo_PostalLabel
        '
        Me.Codigo_PostalLabel.AutoSize = True
        Me.Codigo_PostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_PostalLabel.Location = New System.Drawing.Point(9, 112)
        Me.Codigo_PostalLabel.Name = "Codigo_PostalLabel"
        Me.Codigo_PostalLabel.Size = New System.Drawing.Size(85, 15)
        Me.Codigo_PostalLabel.TabIndex = 6
        Me.Codigo_PostalLabel.Text = "Código Postal"
        '
        'DireccionLabel
        '
        Me.DireccionLabel.AutoSize = True
        Me.DireccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionLabel.Location = New System.Drawing.Point(9, 85)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionLabel.TabIndex = 4
        Me.DireccionLabel.Text = "Dirección"
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(9, 58)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(52, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Nombre"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(9, 32)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'MainTabs
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance1
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance3
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(29, 54)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(716, 446)
        Me.MainTabs.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(712, 420)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(156, 29)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 22)
        Me.Codigo.TabIndex = 412
        Me.Codigo.Value = Nothing
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PublicRelationsBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(156, 109)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 413
        '
        'PublicRelationsForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 523)
        Me.Name = "FormRelacionesPublicas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PublicRelationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRelacionesPublicas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PoblacionesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoPostalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PublicRelationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRelacionesPublicas As CapaDatos.DsRelacionesPublicas
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comision As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Private WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Private WithEvents ComisionLabel As System.Windows.Forms.Label
    Private WithEvents NifLabel As System.Windows.Forms.Label
    Private WithEvents Telefono2Label As System.Windows.Forms.Label
    Private WithEvents Telefono1Label As System.Windows.Forms.Label
    Private WithEvents PoblacionLabel As System.Windows.Forms.Label
    Private WithEvents Codigo_PostalLabel As System.Windows.Forms.Label
    Private WithEvents DireccionLabel As System.Windows.Forms.Label
    Private WithEvents NombreLabel As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
End Class
