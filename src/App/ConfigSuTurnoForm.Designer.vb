<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfigSuTurnoForm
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
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Obligatorio_Asignar_SuTurno = New CapaUtil.TellaNoEditorCheck()
        Me.NoTenerEnCuentaElCero = New CapaUtil.TellaNoEditorCheck()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Contador = New CapaUtil.TellaNoEditorNumerico()
        Me.Digitos_Contador = New CapaUtil.TellaNoEditorNumerico()
        Me.Puerto = New CapaUtil.TellaNoEditorNumerico()
        Me.IP = New CapaUtil.TellaNoEditorTexto()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Perfil = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.PerfilLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MostrarSuTurno_EnPantalla = New CapaUtil.TellaNoEditorCheck()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigSuTurno()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Contador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digitos_Contador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 441)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 354)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.MostrarSuTurno_EnPantalla)
        Me.GroupBox2.Controls.Add(Me.Obligatorio_Asignar_SuTurno)
        Me.GroupBox2.Controls.Add(Me.NoTenerEnCuentaElCero)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Contador)
        Me.GroupBox2.Controls.Add(Me.Digitos_Contador)
        Me.GroupBox2.Controls.Add(Me.Puerto)
        Me.GroupBox2.Controls.Add(Me.IP)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.Perfil)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.PerfilLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(696, 297)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Obligatorio_Asignar_SuTurno
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_Asignar_SuTurno.Appearance = Appearance1
        Me.Obligatorio_Asignar_SuTurno.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_Asignar_SuTurno.BitAsociado = 0
        Me.Obligatorio_Asignar_SuTurno.BloquearEdicion = False
        Me.Obligatorio_Asignar_SuTurno.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Obligatorio_Asignar_SuTurno.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Obligatorio_Asignar_SuTurno", True))
        Me.Obligatorio_Asignar_SuTurno.Location = New System.Drawing.Point(47, 246)
        Me.Obligatorio_Asignar_SuTurno.Name = "Obligatorio_Asignar_SuTurno"
        Me.Obligatorio_Asignar_SuTurno.Size = New System.Drawing.Size(283, 20)
        Me.Obligatorio_Asignar_SuTurno.TabIndex = 90
        Me.Obligatorio_Asignar_SuTurno.Text = "Obligatorio Asignar Su Turno en Comanda"
        '
        'NoTenerEnCuentaElCero
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.NoTenerEnCuentaElCero.Appearance = Appearance2
        Me.NoTenerEnCuentaElCero.BackColor = System.Drawing.Color.Transparent
        Me.NoTenerEnCuentaElCero.BitAsociado = 0
        Me.NoTenerEnCuentaElCero.BloquearEdicion = False
        Me.NoTenerEnCuentaElCero.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoTenerEnCuentaElCero.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "NoTenerEnCuentaElCero", True))
        Me.NoTenerEnCuentaElCero.Location = New System.Drawing.Point(47, 209)
        Me.NoTenerEnCuentaElCero.Name = "NoTenerEnCuentaElCero"
        Me.NoTenerEnCuentaElCero.Size = New System.Drawing.Size(283, 20)
        Me.NoTenerEnCuentaElCero.TabIndex = 89
        Me.NoTenerEnCuentaElCero.Text = "No Tener En Cuenta el Número 0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 15)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Contador"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(301, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 15)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Nº Digitos Contador (2/3)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Puerto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 15)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "IP"
        '
        'Contador
        '
        Me.Contador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Contador", True))
        Me.Contador.Location = New System.Drawing.Point(109, 168)
        Me.Contador.Name = "Contador"
        Me.Contador.Size = New System.Drawing.Size(55, 22)
        Me.Contador.TabIndex = 84
        Me.Contador.Value = Nothing
        '
        'Digitos_Contador
        '
        Me.Digitos_Contador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Digitos_Contador", True))
        Me.Digitos_Contador.Location = New System.Drawing.Point(480, 128)
        Me.Digitos_Contador.Name = "Digitos_Contador"
        Me.Digitos_Contador.Size = New System.Drawing.Size(41, 22)
        Me.Digitos_Contador.TabIndex = 83
        Me.Digitos_Contador.Value = Nothing
        '
        'Puerto
        '
        Me.Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puerto", True))
        Me.Puerto.Location = New System.Drawing.Point(109, 128)
        Me.Puerto.Name = "Puerto"
        Me.Puerto.Size = New System.Drawing.Size(107, 22)
        Me.Puerto.TabIndex = 82
        Me.Puerto.Value = Nothing
        '
        'IP
        '
        Me.IP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IP", True))
        Me.IP.Location = New System.Drawing.Point(109, 88)
        Me.IP.Name = "IP"
        Me.IP.Size = New System.Drawing.Size(543, 22)
        Me.IP.TabIndex = 81
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(222, 48)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(430, 22)
        Me.Descripcion.TabIndex = 80
        '
        'Perfil
        '
        Me.Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Perfil", True))
        Me.Perfil.Location = New System.Drawing.Point(109, 48)
        Me.Perfil.Name = "Perfil"
        Me.Perfil.Size = New System.Drawing.Size(66, 22)
        Me.Perfil.TabIndex = 34
        Me.Perfil.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(181, 48)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'PerfilLabel
        '
        Me.PerfilLabel.AutoSize = True
        Me.PerfilLabel.BackColor = System.Drawing.Color.Transparent
        Me.PerfilLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilLabel.Location = New System.Drawing.Point(44, 51)
        Me.PerfilLabel.Name = "PerfilLabel"
        Me.PerfilLabel.Size = New System.Drawing.Size(37, 15)
        Me.PerfilLabel.TabIndex = 0
        Me.PerfilLabel.Text = "Perfil"
        '
        'MainTabControl
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance3
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance5
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 53)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 380)
        Me.MainTabControl.TabIndex = 33
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 354)
        '
        'MostrarSuTurno_EnPantalla
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.MostrarSuTurno_EnPantalla.Appearance = Appearance6
        Me.MostrarSuTurno_EnPantalla.BackColor = System.Drawing.Color.Transparent
        Me.MostrarSuTurno_EnPantalla.BitAsociado = 0
        Me.MostrarSuTurno_EnPantalla.BloquearEdicion = False
        Me.MostrarSuTurno_EnPantalla.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MostrarSuTurno_EnPantalla.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "MostrarSuTurno_EnPantalla", True))
        Me.MostrarSuTurno_EnPantalla.Location = New System.Drawing.Point(369, 209)
        Me.MostrarSuTurno_EnPantalla.Name = "MostrarSuTurno_EnPantalla"
        Me.MostrarSuTurno_EnPantalla.Size = New System.Drawing.Size(283, 20)
        Me.MostrarSuTurno_EnPantalla.TabIndex = 91
        Me.MostrarSuTurno_EnPantalla.Text = "Mostrar Su Turno en Pantalla de Ventas"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_SuTurno"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigSuTurno"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConfigSuTurnoForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 441)
        Me.Name = "FormConfigSuTurno"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Contador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digitos_Contador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PerfilLabel As System.Windows.Forms.Label
    Friend WithEvents Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigSuTurno
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Contador As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digitos_Contador As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NoTenerEnCuentaElCero As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Obligatorio_Asignar_SuTurno As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MostrarSuTurno_EnPantalla As CapaUtil.TellaNoEditorCheck
End Class
