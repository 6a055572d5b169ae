<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SegurWifiConfigForm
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
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Por_Cada_x_Euros = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigSegurWifi()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Dar_x_Minutos = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ConsumoMinimo = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RedondearAlAlza = New CapaUtil.TellaNoEditorCheck()
        Me.NombrePortal = New CapaUtil.TellaNoEditorTexto()
        Me.ActivarSegurWifi = New CapaUtil.TellaNoEditorCheck()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Por_Cada_x_Euros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dar_x_Minutos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsumoMinimo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombrePortal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 556)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 463)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.NombrePortal)
        Me.GroupBox2.Controls.Add(Me.ActivarSegurWifi)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(710, 418)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.InfoLabel)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Por_Cada_x_Euros)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Dar_x_Minutos)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ConsumoMinimo)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RedondearAlAlza)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(26, 134)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(658, 257)
        Me.GroupBox1.TabIndex = 106
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tiempos de conexión"
        '
        'InfoLabel
        '
        Me.InfoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel.ForeColor = System.Drawing.Color.Navy
        Me.InfoLabel.Location = New System.Drawing.Point(21, 37)
        Me.InfoLabel.Name = "LblInfo"
        Me.InfoLabel.Size = New System.Drawing.Size(617, 53)
        Me.InfoLabel.TabIndex = 106
        Me.InfoLabel.Text = "SegurWifi permite acceder a internet en fracciones de tiempo de 5 minutos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este tiempo de conexión se calcula a partir" &
    " del importe que consuma el cliente."
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 15)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Por cada"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(347, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 15)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "dar"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Por_Cada_x_Euros
        '
        Me.Por_Cada_x_Euros.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Por_Cada_x_Euros", True))
        Me.Por_Cada_x_Euros.Location = New System.Drawing.Point(103, 118)
        Me.Por_Cada_x_Euros.Name = "Por_Cada_x_Euros"
        Me.Por_Cada_x_Euros.Size = New System.Drawing.Size(75, 22)
        Me.Por_Cada_x_Euros.TabIndex = 97
        Me.Por_Cada_x_Euros.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_SegurWifi"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigSegurWifi"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 15)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Euros de consumo mínimo"
        '
        'Dar_x_Minutos
        '
        Me.Dar_x_Minutos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Dar_x_Minutos", True))
        Me.Dar_x_Minutos.Location = New System.Drawing.Point(403, 118)
        Me.Dar_x_Minutos.Name = "Dar_x_Minutos"
        Me.Dar_x_Minutos.Size = New System.Drawing.Size(43, 22)
        Me.Dar_x_Minutos.TabIndex = 98
        Me.Dar_x_Minutos.Value = Nothing
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(452, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 15)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "minutos de conexión a internet"
        '
        'ConsumoMinimo
        '
        Me.ConsumoMinimo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ConsumoMinimo", True))
        Me.ConsumoMinimo.Location = New System.Drawing.Point(210, 212)
        Me.ConsumoMinimo.Name = "ConsumoMinimo"
        Me.ConsumoMinimo.Size = New System.Drawing.Size(73, 22)
        Me.ConsumoMinimo.TabIndex = 99
        Me.ConsumoMinimo.Value = Nothing
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(184, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 15)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "euros de consumición"
        '
        'RedondearAlAlza
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.RedondearAlAlza.Appearance = Appearance1
        Me.RedondearAlAlza.BackColor = System.Drawing.Color.Transparent
        Me.RedondearAlAlza.BitAsociado = 0
        Me.RedondearAlAlza.BloquearEdicion = False
        Me.RedondearAlAlza.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "RedondearAlAlza", True))
        Me.RedondearAlAlza.Location = New System.Drawing.Point(26, 165)
        Me.RedondearAlAlza.Name = "RedondearAlAlza"
        Me.RedondearAlAlza.Size = New System.Drawing.Size(353, 20)
        Me.RedondearAlAlza.TabIndex = 100
        Me.RedondearAlAlza.Text = "Redondear fracciones de tiempo de 5 minutos al alza"
        '
        'NombrePortal
        '
        Me.NombrePortal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "NombrePortal", True))
        Me.NombrePortal.Location = New System.Drawing.Point(166, 87)
        Me.NombrePortal.Name = "NombrePortal"
        Me.NombrePortal.Size = New System.Drawing.Size(236, 22)
        Me.NombrePortal.TabIndex = 96
        '
        'ActivarSegurWifi
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.ActivarSegurWifi.Appearance = Appearance2
        Me.ActivarSegurWifi.BackColor = System.Drawing.Color.Transparent
        Me.ActivarSegurWifi.BitAsociado = 0
        Me.ActivarSegurWifi.BloquearEdicion = False
        Me.ActivarSegurWifi.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarSegurWifi", True))
        Me.ActivarSegurWifi.Location = New System.Drawing.Point(26, 41)
        Me.ActivarSegurWifi.Name = "ActivarSegurWifi"
        Me.ActivarSegurWifi.Size = New System.Drawing.Size(171, 24)
        Me.ActivarSegurWifi.TabIndex = 95
        Me.ActivarSegurWifi.Text = "Activar SegurWifi"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(15000, 33)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 94
        Me.Codigo.Value = Nothing
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Nombre del Portal"
        '
        'MainTabControl
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance3
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance5
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 55)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 489)
        Me.MainTabControl.TabIndex = 32
        UltraTab18.TabPage = Me.UltraTabPageControl1
        UltraTab18.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab18})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 463)
        '
        'FormConfigSegurWifi
        '
        Me.ClientSize = New System.Drawing.Size(774, 556)
        Me.Name = "FormConfigSegurWifi"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Por_Cada_x_Euros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dar_x_Minutos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsumoMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombrePortal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ActivarSegurWifi As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigSegurWifi
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RedondearAlAlza As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConsumoMinimo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dar_x_Minutos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Cada_x_Euros As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NombrePortal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
End Class
