<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CounterReportConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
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
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Contador_ListadoEspecial = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsContadorInformes = New CapaDatos.DsContadorInformes()
        Me.Contador_TotalVentas = New CapaUtil.TellaNoEditorNumerico()
        Me.Contador_ArqueoCaja = New CapaUtil.TellaNoEditorNumerico()
        Me.Contador_ResumenDiario = New CapaUtil.TellaNoEditorNumerico()
        Me.Contador_ResumenCaja = New CapaUtil.TellaNoEditorNumerico()
        Me.ListadoEspecial = New CapaUtil.TellaNoEditorCheck()
        Me.TotalVentas = New CapaUtil.TellaNoEditorCheck()
        Me.ArqueoCaja = New CapaUtil.TellaNoEditorCheck()
        Me.ResumenDiario = New CapaUtil.TellaNoEditorCheck()
        Me.ResumenCaja = New CapaUtil.TellaNoEditorCheck()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.TerminalLinkLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Contador_ListadoEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContadorInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contador_TotalVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contador_ArqueoCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contador_ResumenDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contador_ResumenCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(692, 475)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(659, 360)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Contador_ListadoEspecial)
        Me.GroupBox1.Controls.Add(Me.Contador_TotalVentas)
        Me.GroupBox1.Controls.Add(Me.Contador_ArqueoCaja)
        Me.GroupBox1.Controls.Add(Me.Contador_ResumenDiario)
        Me.GroupBox1.Controls.Add(Me.Contador_ResumenCaja)
        Me.GroupBox1.Controls.Add(Me.ListadoEspecial)
        Me.GroupBox1.Controls.Add(Me.TotalVentas)
        Me.GroupBox1.Controls.Add(Me.ArqueoCaja)
        Me.GroupBox1.Controls.Add(Me.ResumenDiario)
        Me.GroupBox1.Controls.Add(Me.ResumenCaja)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.TerminalLinkLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.LblTerminal)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(627, 315)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(269, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 22)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Contador"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Contador_ListadoEspecial
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Contador_ListadoEspecial.Appearance = Appearance1
        Me.Contador_ListadoEspecial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Contador_ListadoEspecial", True))
        Me.Contador_ListadoEspecial.Location = New System.Drawing.Point(272, 256)
        Me.Contador_ListadoEspecial.Name = "Contador_ListadoEspecial"
        Me.Contador_ListadoEspecial.Size = New System.Drawing.Size(100, 22)
        Me.Contador_ListadoEspecial.TabIndex = 98
        Me.Contador_ListadoEspecial.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_ContadorInformes"
        Me.ConfigBindingSource.DataSource = Me.DsContadorInformes
        '
        'DsContadorInformes
        '
        Me.DsContadorInformes.DataSetName = "DsContadorInformes"
        Me.DsContadorInformes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Contador_TotalVentas
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Contador_TotalVentas.Appearance = Appearance2
        Me.Contador_TotalVentas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Contador_TotalVentas", True))
        Me.Contador_TotalVentas.Location = New System.Drawing.Point(272, 225)
        Me.Contador_TotalVentas.Name = "Contador_TotalVentas"
        Me.Contador_TotalVentas.Size = New System.Drawing.Size(100, 22)
        Me.Contador_TotalVentas.TabIndex = 97
        Me.Contador_TotalVentas.Value = Nothing
        '
        'Contador_ArqueoCaja
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Contador_ArqueoCaja.Appearance = Appearance3
        Me.Contador_ArqueoCaja.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Contador_ArqueoCaja", True))
        Me.Contador_ArqueoCaja.Location = New System.Drawing.Point(272, 194)
        Me.Contador_ArqueoCaja.Name = "Contador_ArqueoCaja"
        Me.Contador_ArqueoCaja.Size = New System.Drawing.Size(100, 22)
        Me.Contador_ArqueoCaja.TabIndex = 96
        Me.Contador_ArqueoCaja.Value = Nothing
        '
        'Contador_ResumenDiario
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Contador_ResumenDiario.Appearance = Appearance4
        Me.Contador_ResumenDiario.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Contador_ResumenDiario", True))
        Me.Contador_ResumenDiario.Location = New System.Drawing.Point(272, 163)
        Me.Contador_ResumenDiario.Name = "Contador_ResumenDiario"
        Me.Contador_ResumenDiario.Size = New System.Drawing.Size(100, 22)
        Me.Contador_ResumenDiario.TabIndex = 95
        Me.Contador_ResumenDiario.Value = Nothing
        '
        'Contador_ResumenCaja
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Contador_ResumenCaja.Appearance = Appearance5
        Me.Contador_ResumenCaja.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Contador_ResumenCaja", True))
        Me.Contador_ResumenCaja.Location = New System.Drawing.Point(272, 132)
        Me.Contador_ResumenCaja.Name = "Contador_ResumenCaja"
        Me.Contador_ResumenCaja.Size = New System.Drawing.Size(100, 22)
        Me.Contador_ResumenCaja.TabIndex = 94
        Me.Contador_ResumenCaja.Value = Nothing
        '
        'ListadoEspecial
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ListadoEspecial.Appearance = Appearance6
        Me.ListadoEspecial.BackColor = System.Drawing.Color.Transparent
        Me.ListadoEspecial.BitAsociado = 0
        Me.ListadoEspecial.BloquearEdicion = False
        Me.ListadoEspecial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ListadoEspecial.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ListadoEspecial", True))
        Me.ListadoEspecial.Location = New System.Drawing.Point(40, 258)
        Me.ListadoEspecial.Name = "ListadoEspecial"
        Me.ListadoEspecial.Size = New System.Drawing.Size(188, 20)
        Me.ListadoEspecial.TabIndex = 93
        Me.ListadoEspecial.Text = "Listado Especial"
        '
        'TotalVentas
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TotalVentas.Appearance = Appearance7
        Me.TotalVentas.BackColor = System.Drawing.Color.Transparent
        Me.TotalVentas.BitAsociado = 0
        Me.TotalVentas.BloquearEdicion = False
        Me.TotalVentas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalVentas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "TotalVentas", True))
        Me.TotalVentas.Location = New System.Drawing.Point(40, 227)
        Me.TotalVentas.Name = "TotalVentas"
        Me.TotalVentas.Size = New System.Drawing.Size(188, 20)
        Me.TotalVentas.TabIndex = 92
        Me.TotalVentas.Text = "Total Ventas"
        '
        'ArqueoCaja
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArqueoCaja.Appearance = Appearance8
        Me.ArqueoCaja.BackColor = System.Drawing.Color.Transparent
        Me.ArqueoCaja.BitAsociado = 0
        Me.ArqueoCaja.BloquearEdicion = False
        Me.ArqueoCaja.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ArqueoCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ArqueoCaja", True))
        Me.ArqueoCaja.Location = New System.Drawing.Point(40, 196)
        Me.ArqueoCaja.Name = "ArqueoCaja"
        Me.ArqueoCaja.Size = New System.Drawing.Size(188, 20)
        Me.ArqueoCaja.TabIndex = 91
        Me.ArqueoCaja.Text = "Arqueo de Caja"
        '
        'ResumenDiario
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ResumenDiario.Appearance = Appearance9
        Me.ResumenDiario.BackColor = System.Drawing.Color.Transparent
        Me.ResumenDiario.BitAsociado = 0
        Me.ResumenDiario.BloquearEdicion = False
        Me.ResumenDiario.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResumenDiario.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ResumenDiario", True))
        Me.ResumenDiario.Location = New System.Drawing.Point(40, 165)
        Me.ResumenDiario.Name = "ResumenDiario"
        Me.ResumenDiario.Size = New System.Drawing.Size(188, 20)
        Me.ResumenDiario.TabIndex = 90
        Me.ResumenDiario.Text = "Resumen Diario"
        '
        'ResumenCaja
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ResumenCaja.Appearance = Appearance10
        Me.ResumenCaja.BackColor = System.Drawing.Color.Transparent
        Me.ResumenCaja.BitAsociado = 0
        Me.ResumenCaja.BloquearEdicion = False
        Me.ResumenCaja.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResumenCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ResumenCaja", True))
        Me.ResumenCaja.Location = New System.Drawing.Point(40, 134)
        Me.ResumenCaja.Name = "ResumenCaja"
        Me.ResumenCaja.Size = New System.Drawing.Size(188, 20)
        Me.ResumenCaja.TabIndex = 89
        Me.ResumenCaja.Text = "Resumen de Caja"
        '
        'Terminal
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.FontData.BoldAsString = "False"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Terminal.Appearance = Appearance11
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(184, 38)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(63, 22)
        Me.Terminal.TabIndex = 88
        Me.Terminal.Value = Nothing
        '
        'TerminalLinkLabel
        '
        Me.TerminalLinkLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLinkLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLinkLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLinkLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLinkLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLinkLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLinkLabel.Location = New System.Drawing.Point(294, 38)
        Me.TerminalLinkLabel.Name = "LAsociadoTerminal"
        Me.TerminalLinkLabel.Size = New System.Drawing.Size(287, 22)
        Me.TerminalLinkLabel.TabIndex = 87
        Me.TerminalLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLinkLabel.UseMnemonic = False
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(253, 38)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 22)
        Me.BuscarTerminal.TabIndex = 85
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Location = New System.Drawing.Point(34, 42)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
        '
        'TabControl
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance12
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.Appearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.ClientAreaAppearance = Appearance14
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(15, 62)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(663, 386)
        Me.TabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(659, 360)
        '
        'CounterReportConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(692, 475)
        Me.Name = "FormConfigContadorInformes"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Contador_ListadoEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContadorInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contador_TotalVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contador_ArqueoCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contador_ResumenDiario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contador_ResumenCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalLinkLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsContadorInformes As CapaDatos.DsContadorInformes
    Friend WithEvents ListadoEspecial As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TotalVentas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArqueoCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ResumenDiario As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ResumenCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Contador_ListadoEspecial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Contador_TotalVentas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Contador_ArqueoCaja As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Contador_ResumenDiario As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Contador_ResumenCaja As CapaUtil.TellaNoEditorNumerico
End Class
