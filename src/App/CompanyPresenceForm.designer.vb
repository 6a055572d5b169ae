<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanyPresenceForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ShowPresentEmployeesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PresenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDatosEmpresa_ControlPresencia = New CapaDatos.DsDatosEmpresa_ControlPresencia()
        Me.Tipo = New CapaUtil.TellaNoEditorOption()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TimenetGroup = New System.Windows.Forms.GroupBox()
        Me.BtnProbarConexion = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoCheckPoint = New CapaUtil.TellaNoEditorNumerico()
        Me.FindCheckpointButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ActivarLog = New CapaUtil.TellaNoEditorCheck()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Token = New CapaUtil.TellaNoEditorTexto()
        Me.CompanyDataGroup = New System.Windows.Forms.GroupBox()
        Me.Horafin = New System.Windows.Forms.Label()
        Me.HoraFinal_HorarioNocturno = New CapaUtil.TellaNoEditorFecha()
        Me.LblHoraIni = New System.Windows.Forms.Label()
        Me.HoraInicial_HorarioNocturno = New CapaUtil.TellaNoEditorFecha()
        Me.NifEditor = New CapaUtil.TellaNoEditorTexto()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.LblNombre = New System.Windows.Forms.Label()
        Me.NombreEmpresa = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PresenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDatosEmpresa_ControlPresencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TimenetGroup.SuspendLayout()
        CType(Me.CodigoCheckPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Token, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompanyDataGroup.SuspendLayout()
        CType(Me.HoraFinal_HorarioNocturno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoraInicial_HorarioNocturno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombreEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(750, 419)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.TimenetGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.CompanyDataGroup)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(722, 329)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ShowPresentEmployeesCheck)
        Me.GroupBox1.Controls.Add(Me.Tipo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(655, 77)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        '
        'ShowPresentEmployeesCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.ShowPresentEmployeesCheck.Appearance = Appearance1
        Me.ShowPresentEmployeesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ShowPresentEmployeesCheck.BitAsociado = 0
        Me.ShowPresentEmployeesCheck.BloquearEdicion = False
        Me.ShowPresentEmployeesCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ShowPresentEmployeesCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.PresenceBindingSource, "MostrarEmpleadosPresentes", True))
        Me.ShowPresentEmployeesCheck.Location = New System.Drawing.Point(341, 29)
        Me.ShowPresentEmployeesCheck.Name = "CheckVisualizadorEmpPres"
        Me.ShowPresentEmployeesCheck.Size = New System.Drawing.Size(285, 20)
        Me.ShowPresentEmployeesCheck.TabIndex = 413
        Me.ShowPresentEmployeesCheck.Text = "Visualizador Empleados Presentes"
        '
        'PresenceBindingSource
        '
        Me.PresenceBindingSource.DataMember = "DatosEmpresa_ControlPresencia"
        Me.PresenceBindingSource.DataSource = Me.DsDatosEmpresa_ControlPresencia
        '
        'DsDatosEmpresa_ControlPresencia
        '
        Me.DsDatosEmpresa_ControlPresencia.DataSetName = "DsDatosEmpresa_ControlPresencia"
        Me.DsDatosEmpresa_ControlPresencia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tipo
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Tipo.Appearance = Appearance2
        Me.Tipo.BackColor = System.Drawing.Color.Transparent
        Me.Tipo.BloquearEdicion = False
        Me.Tipo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "Tipo", True))
        Me.Tipo.ItemAppearance = Appearance3
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance4
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "RENVEREL-NET"
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance5
        ValueListItem2.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem2.DisplayText = "Timenet"
        Me.Tipo.Items.Add(ValueListItem1)
        Me.Tipo.Items.Add(ValueListItem2)
        Me.Tipo.ItemSpacingHorizontal = 2
        Me.Tipo.ItemSpacingVertical = 4
        Me.Tipo.Location = New System.Drawing.Point(174, 21)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(139, 40)
        Me.Tipo.TabIndex = 412
        Me.Tipo.TextIndentation = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 15)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Tipo Control Presencia"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1500, 21)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'TimenetGroup
        '
        Me.TimenetGroup.BackColor = System.Drawing.Color.White
        Me.TimenetGroup.Controls.Add(Me.BtnProbarConexion)
        Me.TimenetGroup.Controls.Add(Me.CodigoCheckPoint)
        Me.TimenetGroup.Controls.Add(Me.FindCheckpointButton)
        Me.TimenetGroup.Controls.Add(Me.Label3)
        Me.TimenetGroup.Controls.Add(Me.ActivarLog)
        Me.TimenetGroup.Controls.Add(Me.Label5)
        Me.TimenetGroup.Controls.Add(Me.Token)
        Me.TimenetGroup.Location = New System.Drawing.Point(34, 105)
        Me.TimenetGroup.Name = "GroupTimenet"
        Me.TimenetGroup.Size = New System.Drawing.Size(655, 155)
        Me.TimenetGroup.TabIndex = 78
        Me.TimenetGroup.TabStop = False
        '
        'BtnProbarConexion
        '
        Me.BtnProbarConexion.CausesValidation = False
        Me.BtnProbarConexion.Cfg01_ControlEnlace = Nothing
        Me.BtnProbarConexion.Cfg02_TablaSQL = Nothing
        Me.BtnProbarConexion.Cfg03_ColumnasSQL = "*"
        Me.BtnProbarConexion.Cfg04_WhereSQL = ""
        Me.BtnProbarConexion.Cfg05_OrderBySQL = ""
        Me.BtnProbarConexion.Cfg06_Enlazado_A_Clave = False
        Me.BtnProbarConexion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProbarConexion.Location = New System.Drawing.Point(491, 74)
        Me.BtnProbarConexion.Name = "BtnProbarConexion"
        Me.BtnProbarConexion.Size = New System.Drawing.Size(135, 21)
        Me.BtnProbarConexion.TabIndex = 465
        Me.BtnProbarConexion.TabStop = False
        Me.BtnProbarConexion.Text = "Probar Conexión"
        Me.BtnProbarConexion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnProbarConexion.UseVisualStyleBackColor = True
        '
        'CodigoCheckPoint
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.FontData.SizeInPoints = 8.0!
        Me.CodigoCheckPoint.Appearance = Appearance6
        Me.CodigoCheckPoint.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "CodigoCheckPoint", True))
        Me.CodigoCheckPoint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoCheckPoint.Location = New System.Drawing.Point(141, 74)
        Me.CodigoCheckPoint.Name = "CodigoCheckPoint"
        Me.CodigoCheckPoint.Size = New System.Drawing.Size(105, 21)
        Me.CodigoCheckPoint.TabIndex = 464
        Me.CodigoCheckPoint.Value = 0
        '
        'FindCheckpointButton
        '
        Me.FindCheckpointButton.CausesValidation = False
        Me.FindCheckpointButton.Cfg01_ControlEnlace = Nothing
        Me.FindCheckpointButton.Cfg02_TablaSQL = Nothing
        Me.FindCheckpointButton.Cfg03_ColumnasSQL = "*"
        Me.FindCheckpointButton.Cfg04_WhereSQL = ""
        Me.FindCheckpointButton.Cfg05_OrderBySQL = ""
        Me.FindCheckpointButton.Cfg06_Enlazado_A_Clave = False
        Me.FindCheckpointButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindCheckpointButton.Location = New System.Drawing.Point(252, 74)
        Me.FindCheckpointButton.Name = "BuscarCodigoCheckpoint"
        Me.FindCheckpointButton.Size = New System.Drawing.Size(35, 21)
        Me.FindCheckpointButton.TabIndex = 461
        Me.FindCheckpointButton.TabStop = False
        Me.FindCheckpointButton.Text = "..."
        Me.FindCheckpointButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FindCheckpointButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 15)
        Me.Label3.TabIndex = 421
        Me.Label3.Text = "Punto de Marcaje"
        '
        'ActivarLog
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.ActivarLog.Appearance = Appearance7
        Me.ActivarLog.BackColor = System.Drawing.Color.Transparent
        Me.ActivarLog.BitAsociado = 0
        Me.ActivarLog.BloquearEdicion = False
        Me.ActivarLog.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivarLog.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.PresenceBindingSource, "ActivarLog", True))
        Me.ActivarLog.Location = New System.Drawing.Point(25, 106)
        Me.ActivarLog.Name = "ActivarLog"
        Me.ActivarLog.Size = New System.Drawing.Size(135, 20)
        Me.ActivarLog.TabIndex = 411
        Me.ActivarLog.Text = "Activar Log"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Token"
        '
        'Token
        '
        Me.Token.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "Token", True))
        Me.Token.Location = New System.Drawing.Point(141, 42)
        Me.Token.Name = "Token"
        Me.Token.Size = New System.Drawing.Size(485, 22)
        Me.Token.TabIndex = 78
        '
        'CompanyDataGroup
        '
        Me.CompanyDataGroup.BackColor = System.Drawing.Color.White
        Me.CompanyDataGroup.Controls.Add(Me.Horafin)
        Me.CompanyDataGroup.Controls.Add(Me.HoraFinal_HorarioNocturno)
        Me.CompanyDataGroup.Controls.Add(Me.LblHoraIni)
        Me.CompanyDataGroup.Controls.Add(Me.HoraInicial_HorarioNocturno)
        Me.CompanyDataGroup.Controls.Add(Me.NifEditor)
        Me.CompanyDataGroup.Controls.Add(Me.NifLabel)
        Me.CompanyDataGroup.Controls.Add(Me.LblNombre)
        Me.CompanyDataGroup.Controls.Add(Me.NombreEmpresa)
        Me.CompanyDataGroup.Location = New System.Drawing.Point(34, 105)
        Me.CompanyDataGroup.Name = "GroupRENVEREL"
        Me.CompanyDataGroup.Size = New System.Drawing.Size(655, 175)
        Me.CompanyDataGroup.TabIndex = 0
        Me.CompanyDataGroup.TabStop = False
        '
        'Horafin
        '
        Me.Horafin.AutoSize = True
        Me.Horafin.BackColor = System.Drawing.Color.White
        Me.Horafin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Horafin.Location = New System.Drawing.Point(21, 137)
        Me.Horafin.Name = "Horafin"
        Me.Horafin.Size = New System.Drawing.Size(163, 15)
        Me.Horafin.TabIndex = 414
        Me.Horafin.Text = "Hora Final Horario Nocturno"
        '
        'HoraFinal_HorarioNocturno
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.HoraFinal_HorarioNocturno.Appearance = Appearance8
        Me.HoraFinal_HorarioNocturno.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "HoraFinal_HorarioNocturno", True))
        Me.HoraFinal_HorarioNocturno.DataFilter = zFiltroGridFecha1
        Me.HoraFinal_HorarioNocturno.DateTime = New Date(2007, 3, 17, 0, 0, 0, 0)
        Me.HoraFinal_HorarioNocturno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinal_HorarioNocturno.Location = New System.Drawing.Point(235, 133)
        Me.HoraFinal_HorarioNocturno.Name = "HoraFinal_HorarioNocturno"
        Me.HoraFinal_HorarioNocturno.Size = New System.Drawing.Size(72, 22)
        Me.HoraFinal_HorarioNocturno.TabIndex = 415
        Me.HoraFinal_HorarioNocturno.Value = New Date(2007, 3, 17, 0, 0, 0, 0)
        '
        'LblHoraIni
        '
        Me.LblHoraIni.AutoSize = True
        Me.LblHoraIni.BackColor = System.Drawing.Color.White
        Me.LblHoraIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHoraIni.Location = New System.Drawing.Point(21, 109)
        Me.LblHoraIni.Name = "LblHoraIni"
        Me.LblHoraIni.Size = New System.Drawing.Size(170, 15)
        Me.LblHoraIni.TabIndex = 412
        Me.LblHoraIni.Text = "Hora Inicial Horario Nocturno"
        '
        'HoraInicial_HorarioNocturno
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.HoraInicial_HorarioNocturno.Appearance = Appearance9
        Me.HoraInicial_HorarioNocturno.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "HoraInicial_HorarioNocturno", True))
        Me.HoraInicial_HorarioNocturno.DataFilter = zFiltroGridFecha2
        Me.HoraInicial_HorarioNocturno.DateTime = New Date(2007, 3, 17, 0, 0, 0, 0)
        Me.HoraInicial_HorarioNocturno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicial_HorarioNocturno.Location = New System.Drawing.Point(235, 105)
        Me.HoraInicial_HorarioNocturno.Name = "HoraInicial_HorarioNocturno"
        Me.HoraInicial_HorarioNocturno.Size = New System.Drawing.Size(72, 22)
        Me.HoraInicial_HorarioNocturno.TabIndex = 413
        Me.HoraInicial_HorarioNocturno.Value = New Date(2007, 3, 17, 0, 0, 0, 0)
        '
        'NifEditor
        '
        Me.NifEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "Nif", True))
        Me.NifEditor.Location = New System.Drawing.Point(141, 70)
        Me.NifEditor.Name = "Nif"
        Me.NifEditor.Size = New System.Drawing.Size(166, 22)
        Me.NifEditor.TabIndex = 79
        '
        'NifLabel
        '
        Me.NifLabel.AutoSize = True
        Me.NifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifLabel.Location = New System.Drawing.Point(21, 73)
        Me.NifLabel.Name = "LblNif"
        Me.NifLabel.Size = New System.Drawing.Size(22, 15)
        Me.NifLabel.TabIndex = 75
        Me.NifLabel.Text = "Nif"
        '
        'LblNombre
        '
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(21, 44)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(106, 15)
        Me.LblNombre.TabIndex = 77
        Me.LblNombre.Text = "Nombre Empresa"
        '
        'NombreEmpresa
        '
        Me.NombreEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresenceBindingSource, "NombreEmpresa", True))
        Me.NombreEmpresa.Location = New System.Drawing.Point(141, 42)
        Me.NombreEmpresa.Name = "NombreEmpresa"
        Me.NombreEmpresa.Size = New System.Drawing.Size(485, 22)
        Me.NombreEmpresa.TabIndex = 78
        '
        'MainTabControl
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance10
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance11.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance12
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 56)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(726, 355)
        Me.MainTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(722, 329)
        '
        'CompanyPresenceForm
        '
        Me.ClientSize = New System.Drawing.Size(750, 419)
        Me.Name = "FormDatosEmpresa_ControlPresencia"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PresenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDatosEmpresa_ControlPresencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TimenetGroup.ResumeLayout(False)
        Me.TimenetGroup.PerformLayout()
        CType(Me.CodigoCheckPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Token, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompanyDataGroup.ResumeLayout(False)
        Me.CompanyDataGroup.PerformLayout()
        CType(Me.HoraFinal_HorarioNocturno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoraInicial_HorarioNocturno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombreEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CompanyDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NifLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents NombreEmpresa As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NifEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PresenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDatosEmpresa_ControlPresencia As CapaDatos.DsDatosEmpresa_ControlPresencia
    Friend WithEvents Horafin As System.Windows.Forms.Label
    Friend WithEvents HoraFinal_HorarioNocturno As CapaUtil.TellaNoEditorFecha
    Friend WithEvents LblHoraIni As System.Windows.Forms.Label
    Friend WithEvents HoraInicial_HorarioNocturno As CapaUtil.TellaNoEditorFecha
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tipo As CapaUtil.TellaNoEditorOption
    Friend WithEvents TimenetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ActivarLog As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Token As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FindCheckpointButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoCheckPoint As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ShowPresentEmployeesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BtnProbarConexion As CapaUtil.TellaNoBotonBuscador
End Class
