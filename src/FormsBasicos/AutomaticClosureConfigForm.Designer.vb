<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutomaticClosureConfigForm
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
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Empleado_Cierre = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig_CierresAutomaticos()
        Me.EmpleadoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.EmpleadoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.HoraActivacionProceso = New CapaUtil.TellaNoEditorFecha()
        Me.Terminal_QueEfectuaElCierre = New CapaUtil.TellaNoEditorNumerico()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.TerminalSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.Tipo_Cierre = New CapaUtil.TellaNoEditorOption()
        Me.TipoCierreLabel = New System.Windows.Forms.Label()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Empleado_Cierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoraActivacionProceso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal_QueEfectuaElCierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Cierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(711, 498)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(694, 412)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Empleado_Cierre)
        Me.GroupBox1.Controls.Add(Me.EmpleadoLabel)
        Me.GroupBox1.Controls.Add(Me.EmpleadoSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.HoraActivacionProceso)
        Me.GroupBox1.Controls.Add(Me.Terminal_QueEfectuaElCierre)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.TerminalSearchButton)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Controls.Add(Me.Tipo_Cierre)
        Me.GroupBox1.Controls.Add(Me.TipoCierreLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(652, 376)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Empleado_Cierre
        '
        Me.Empleado_Cierre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Empleado_Cierre", True))
        Me.Empleado_Cierre.Location = New System.Drawing.Point(152, 332)
        Me.Empleado_Cierre.Name = "Empleado_Cierre"
        Me.Empleado_Cierre.Size = New System.Drawing.Size(60, 22)
        Me.Empleado_Cierre.TabIndex = 542
        Me.Empleado_Cierre.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_CierresAutomaticos"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfig_CierresAutomaticos"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmpleadoLabel
        '
        Me.EmpleadoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmpleadoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpleadoLabel.Cfg01_ControlEnlace = Nothing
        Me.EmpleadoLabel.cfg02_TablaLectura = Nothing
        Me.EmpleadoLabel.cfg03_ColumnaLectura = Nothing
        Me.EmpleadoLabel.cfg04_ColumnaMostrar = Nothing
        Me.EmpleadoLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoLabel.Location = New System.Drawing.Point(259, 334)
        Me.EmpleadoLabel.Name = "LblEmpledo"
        Me.EmpleadoLabel.Size = New System.Drawing.Size(323, 21)
        Me.EmpleadoLabel.TabIndex = 541
        Me.EmpleadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmpleadoLabel.UseMnemonic = False
        '
        'EmpleadoSearchButton
        '
        Me.EmpleadoSearchButton.CausesValidation = False
        Me.EmpleadoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.EmpleadoSearchButton.Cfg02_TablaSQL = Nothing
        Me.EmpleadoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.EmpleadoSearchButton.Cfg04_WhereSQL = ""
        Me.EmpleadoSearchButton.Cfg05_OrderBySQL = ""
        Me.EmpleadoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EmpleadoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoSearchButton.Location = New System.Drawing.Point(218, 334)
        Me.EmpleadoSearchButton.Name = "EmpleadoBuscar"
        Me.EmpleadoSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.EmpleadoSearchButton.TabIndex = 540
        Me.EmpleadoSearchButton.TabStop = False
        Me.EmpleadoSearchButton.Text = "..."
        Me.EmpleadoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EmpleadoSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(149, 309)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 15)
        Me.Label2.TabIndex = 539
        Me.Label2.Text = "Empleado para el Cierre"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(149, 206)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 15)
        Me.Label1.TabIndex = 538
        Me.Label1.Text = "Hora Activación del Proceso"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1000, 16)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(60, 22)
        Me.Codigo.TabIndex = 537
        Me.Codigo.Value = Nothing
        '
        'HoraActivacionProceso
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.HoraActivacionProceso.Appearance = Appearance1
        Me.HoraActivacionProceso.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "HoraActivacionProceso", True))
        Me.HoraActivacionProceso.DataFilter = zFiltroGridFecha1
        Me.HoraActivacionProceso.Location = New System.Drawing.Point(333, 202)
        Me.HoraActivacionProceso.Name = "HoraActivacionProceso"
        Me.HoraActivacionProceso.Size = New System.Drawing.Size(66, 22)
        Me.HoraActivacionProceso.TabIndex = 536
        '
        'Terminal_QueEfectuaElCierre
        '
        Me.Terminal_QueEfectuaElCierre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal_QueEfectuaElCierre", True))
        Me.Terminal_QueEfectuaElCierre.Location = New System.Drawing.Point(152, 267)
        Me.Terminal_QueEfectuaElCierre.Name = "Terminal_QueEfectuaElCierre"
        Me.Terminal_QueEfectuaElCierre.Size = New System.Drawing.Size(60, 22)
        Me.Terminal_QueEfectuaElCierre.TabIndex = 533
        Me.Terminal_QueEfectuaElCierre.Value = Nothing
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(259, 269)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(323, 21)
        Me.Descripcion.TabIndex = 532
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'TerminalSearchButton
        '
        Me.TerminalSearchButton.CausesValidation = False
        Me.TerminalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TerminalSearchButton.Cfg02_TablaSQL = Nothing
        Me.TerminalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TerminalSearchButton.Cfg04_WhereSQL = ""
        Me.TerminalSearchButton.Cfg05_OrderBySQL = ""
        Me.TerminalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TerminalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButton.Location = New System.Drawing.Point(218, 269)
        Me.TerminalSearchButton.Name = "TerminalBuscar"
        Me.TerminalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.TerminalSearchButton.TabIndex = 531
        Me.TerminalSearchButton.TabStop = False
        Me.TerminalSearchButton.Text = "..."
        Me.TerminalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalSearchButton.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(149, 244)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(409, 15)
        Me.TerminalLabel.TabIndex = 530
        Me.TerminalLabel.Text = "Terminal que activará los cierres en la opción de cerrar todas las cajas"
        '
        'Tipo_Cierre
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Tipo_Cierre.Appearance = Appearance2
        Me.Tipo_Cierre.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Cierre.BloquearEdicion = False
        Me.Tipo_Cierre.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Cierre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Cierre", True))
        Me.Tipo_Cierre.ItemAppearance = Appearance3
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Desactivado"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Cerrar Caja al Salir del Tpv (Según hora activación)"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Cerrar Caja al Entrar en el Tpv (Si la fecha de la caja abierta es inferior a la f" &
    "echa del sistema)"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Cerrar Todos las Cajas (Según hora activación)"
        Me.Tipo_Cierre.Items.Add(ValueListItem1)
        Me.Tipo_Cierre.Items.Add(ValueListItem2)
        Me.Tipo_Cierre.Items.Add(ValueListItem3)
        Me.Tipo_Cierre.Items.Add(ValueListItem4)
        Me.Tipo_Cierre.ItemSpacingHorizontal = 8
        Me.Tipo_Cierre.ItemSpacingVertical = 20
        Me.Tipo_Cierre.Location = New System.Drawing.Point(152, 19)
        Me.Tipo_Cierre.MinColumnWidth = 500
        Me.Tipo_Cierre.Name = "Tipo_Cierre"
        Me.Tipo_Cierre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tipo_Cierre.Size = New System.Drawing.Size(430, 158)
        Me.Tipo_Cierre.TabIndex = 90
        '
        'TipoCierreLabel
        '
        Me.TipoCierreLabel.AutoSize = True
        Me.TipoCierreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoCierreLabel.Location = New System.Drawing.Point(44, 29)
        Me.TipoCierreLabel.Name = "TipoLabel"
        Me.TipoCierreLabel.Size = New System.Drawing.Size(69, 15)
        Me.TipoCierreLabel.TabIndex = 8
        Me.TipoCierreLabel.Text = "Tipo Cierre"
        '
        'TabControl
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance4
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance6
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.TabControl.Location = New System.Drawing.Point(7, 48)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(698, 438)
        Me.TabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(694, 412)
        '
        'FormConfig_CierresAutomaticos
        '
        Me.ClientSize = New System.Drawing.Size(711, 498)
        Me.Name = "FormConfig_CierresAutomaticos"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Empleado_Cierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoraActivacionProceso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal_QueEfectuaElCierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Cierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Tipo_Cierre As CapaUtil.TellaNoEditorOption
    Friend WithEvents TipoCierreLabel As System.Windows.Forms.Label
    Friend WithEvents Terminal_QueEfectuaElCierre As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents HoraActivacionProceso As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfig_CierresAutomaticos
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Empleado_Cierre As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EmpleadoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EmpleadoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
