<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SqlConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TiempoConexionLabel = New System.Windows.Forms.Label()
        Me.ConnectionCheckInput = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfiguracionSQL = New CapaDatos.DsConfiguracionSQL()
        Me.Tipo = New CapaUtil.TellaNoEditorCombo()
        Me.LoadArticlesLabel = New System.Windows.Forms.Label()
        Me.TimeoutLabel = New System.Windows.Forms.Label()
        Me.Activar_Transaccion_Documentos = New CapaUtil.TellaNoEditorCheck()
        Me.TimeoutInput = New CapaUtil.TellaNoEditorNumerico()
        Me.Activar_Transaccion_Comandas = New CapaUtil.TellaNoEditorCheck()
        Me.chk_Activar_Timeout = New CapaUtil.TellaNoEditorCheck()
        Me.Codigo = New System.Windows.Forms.TextBox()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConnectionCheckInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfiguracionSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeoutInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(604, 396)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(541, 277)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TiempoConexionLabel)
        Me.GroupBox1.Controls.Add(Me.ConnectionCheckInput)
        Me.GroupBox1.Controls.Add(Me.Tipo)
        Me.GroupBox1.Controls.Add(Me.LoadArticlesLabel)
        Me.GroupBox1.Controls.Add(Me.TimeoutLabel)
        Me.GroupBox1.Controls.Add(Me.Activar_Transaccion_Documentos)
        Me.GroupBox1.Controls.Add(Me.TimeoutInput)
        Me.GroupBox1.Controls.Add(Me.Activar_Transaccion_Comandas)
        Me.GroupBox1.Controls.Add(Me.chk_Activar_Timeout)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(477, 251)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TiempoConexionLabel
        '
        Me.TiempoConexionLabel.AutoSize = True
        Me.TiempoConexionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiempoConexionLabel.Location = New System.Drawing.Point(38, 179)
        Me.TiempoConexionLabel.Name = "TiempoConexionLabel"
        Me.TiempoConexionLabel.Size = New System.Drawing.Size(260, 15)
        Me.TiempoConexionLabel.TabIndex = 37
        Me.TiempoConexionLabel.Text = "Tiempo de Comprobación de Conexión (seg.)"
        '
        'ConnectionCheckInput
        '
        Me.ConnectionCheckInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Timeout_Conexion", True))
        Me.ConnectionCheckInput.Location = New System.Drawing.Point(366, 176)
        Me.ConnectionCheckInput.Name = "txt_timeoutConexion"
        Me.ConnectionCheckInput.Size = New System.Drawing.Size(78, 22)
        Me.ConnectionCheckInput.TabIndex = 36
        Me.ConnectionCheckInput.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "ConfiguracionSQL"
        Me.ConfigBindingSource.DataSource = Me.DsConfiguracionSQL
        '
        'DsConfiguracionSQL
        '
        Me.DsConfiguracionSQL.DataSetName = "DsConfiguracionSQL"
        Me.DsConfiguracionSQL.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tipo
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Tipo.Appearance = Appearance1
        Me.Tipo.BackColor = System.Drawing.Color.White
        Me.Tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CargarArticulos", True))
        Me.Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tipo.Location = New System.Drawing.Point(216, 212)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(228, 21)
        Me.Tipo.TabIndex = 35
        '
        'LoadArticlesLabel
        '
        Me.LoadArticlesLabel.AutoSize = True
        Me.LoadArticlesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadArticlesLabel.Location = New System.Drawing.Point(38, 212)
        Me.LoadArticlesLabel.Name = "lblCargarArticulos"
        Me.LoadArticlesLabel.Size = New System.Drawing.Size(100, 15)
        Me.LoadArticlesLabel.TabIndex = 34
        Me.LoadArticlesLabel.Text = "Cargar Artículos"
        '
        'TimeoutLabel
        '
        Me.TimeoutLabel.AutoSize = True
        Me.TimeoutLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutLabel.Location = New System.Drawing.Point(38, 141)
        Me.TimeoutLabel.Name = "TiempoEsperaLabel"
        Me.TimeoutLabel.Size = New System.Drawing.Size(144, 15)
        Me.TimeoutLabel.TabIndex = 33
        Me.TimeoutLabel.Text = "Tiempo de Espera (seg.)"
        '
        'Activar_Transaccion_Documentos
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Activar_Transaccion_Documentos.Appearance = Appearance2
        Me.Activar_Transaccion_Documentos.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Transaccion_Documentos.BitAsociado = 0
        Me.Activar_Transaccion_Documentos.BloquearEdicion = False
        Me.Activar_Transaccion_Documentos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_Transaccion_Documentos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Transaccion_Documentos", True))
        Me.Activar_Transaccion_Documentos.Location = New System.Drawing.Point(41, 71)
        Me.Activar_Transaccion_Documentos.Name = "Activar_Transaccion_Documentos"
        Me.Activar_Transaccion_Documentos.Size = New System.Drawing.Size(403, 20)
        Me.Activar_Transaccion_Documentos.TabIndex = 4
        Me.Activar_Transaccion_Documentos.Text = "Activar Transacciones en Procesos de Documentos"
        '
        'TimeoutInput
        '
        Me.TimeoutInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Timeout", True))
        Me.TimeoutInput.Location = New System.Drawing.Point(366, 138)
        Me.TimeoutInput.Name = "txt_timeout"
        Me.TimeoutInput.Size = New System.Drawing.Size(78, 22)
        Me.TimeoutInput.TabIndex = 32
        Me.TimeoutInput.Value = Nothing
        '
        'Activar_Transaccion_Comandas
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Activar_Transaccion_Comandas.Appearance = Appearance3
        Me.Activar_Transaccion_Comandas.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Transaccion_Comandas.BitAsociado = 0
        Me.Activar_Transaccion_Comandas.BloquearEdicion = False
        Me.Activar_Transaccion_Comandas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_Transaccion_Comandas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Transaccion_Comandas", True))
        Me.Activar_Transaccion_Comandas.Location = New System.Drawing.Point(41, 34)
        Me.Activar_Transaccion_Comandas.Name = "Activar_Transaccion_Comandas"
        Me.Activar_Transaccion_Comandas.Size = New System.Drawing.Size(403, 20)
        Me.Activar_Transaccion_Comandas.TabIndex = 2
        Me.Activar_Transaccion_Comandas.Text = "Activar Transacciones en Procesos de Comandas"
        '
        'chk_Activar_Timeout
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.chk_Activar_Timeout.Appearance = Appearance4
        Me.chk_Activar_Timeout.BackColor = System.Drawing.Color.Transparent
        Me.chk_Activar_Timeout.BitAsociado = 0
        Me.chk_Activar_Timeout.BloquearEdicion = False
        Me.chk_Activar_Timeout.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_Activar_Timeout.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Timeout", True))
        Me.chk_Activar_Timeout.Location = New System.Drawing.Point(41, 105)
        Me.chk_Activar_Timeout.Name = "chk_Activar_Timeout"
        Me.chk_Activar_Timeout.Size = New System.Drawing.Size(403, 20)
        Me.chk_Activar_Timeout.TabIndex = 31
        Me.chk_Activar_Timeout.Text = "Activar Tiempo de Espera"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1200, 47)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 21)
        Me.Codigo.TabIndex = 1
        '
        'MainTabs
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance5
        Me.MainTabs.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance6.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabs.Appearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabs.ClientAreaAppearance = Appearance7
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(25, 53)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(545, 303)
        Me.MainTabs.TabIndex = 30
        Appearance8.FontData.BoldAsString = "False"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 8.0!
        UltraTab1.Appearance = Appearance8
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(541, 277)
        '
        'SqlConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(604, 396)
        Me.Name = "FormConfiguracionSQL"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConnectionCheckInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfiguracionSQL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeoutInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As System.Windows.Forms.TextBox
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfiguracionSQL As CapaDatos.DsConfiguracionSQL
    Friend WithEvents Activar_Transaccion_Documentos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_Transaccion_Comandas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimeoutInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents chk_Activar_Timeout As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LoadArticlesLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents TiempoConexionLabel As System.Windows.Forms.Label
    Friend WithEvents ConnectionCheckInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TimeoutLabel As System.Windows.Forms.Label

End Class
