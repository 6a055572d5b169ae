<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PuntosManualesForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ' Se puede modificar usando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TellaNoEditores1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TellaNoEditores2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TellaNoEditores5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim TellaNoEditores3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TellaNoEditores4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NombreCliente = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarCliente = New CapaUtil.TellaNoBotonBuscador()
        Me.BuscarCodigo = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPuntos = New System.Windows.Forms.Label()
        Me.Puntos = New CapaUtil.TellaNoEditorNumerico()
        Me.PuntosManualesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPuntosManuales = New CapaDatos.DsPuntosManuales()
        Me.MotivoLabel = New System.Windows.Forms.Label()
        Me.Motivo = New CapaUtil.TellaNoEditorTexto()
        Me.FechaLabel = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoEditorFecha()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Puntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuntosManualesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPuntosManuales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 351)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NombreCliente)
        Me.UltraTabPageControl1.Controls.Add(Me.BuscarCliente)
        Me.UltraTabPageControl1.Controls.Add(Me.BuscarCodigo)
        Me.UltraTabPageControl1.Controls.Add(Me.LblPuntos)
        Me.UltraTabPageControl1.Controls.Add(Me.Puntos)
        Me.UltraTabPageControl1.Controls.Add(Me.MotivoLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Motivo)
        Me.UltraTabPageControl1.Controls.Add(Me.FechaLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Fecha)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo_ClienteLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo_Cliente)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(719, 251)
        '
        'NombreCliente
        '
        Me.NombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NombreCliente.Cfg01_ControlEnlace = Nothing
        Me.NombreCliente.cfg02_TablaLectura = Nothing
        Me.NombreCliente.cfg03_ColumnaLectura = Nothing
        Me.NombreCliente.cfg04_ColumnaMostrar = Nothing
        Me.NombreCliente.Location = New System.Drawing.Point(298, 73)
        Me.NombreCliente.Name = "LblNombreCliente"
        Me.NombreCliente.Size = New System.Drawing.Size(389, 22)
        Me.NombreCliente.TabIndex = 84
        Me.NombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NombreCliente.UseMnemonic = False
        '
        'BuscarCliente
        '
        Me.BuscarCliente.BackColor = System.Drawing.Color.Transparent
        Me.BuscarCliente.CausesValidation = False
        Me.BuscarCliente.Cfg01_ControlEnlace = Nothing
        Me.BuscarCliente.Cfg02_TablaSQL = Nothing
        Me.BuscarCliente.Cfg03_ColumnasSQL = "*"
        Me.BuscarCliente.Cfg04_WhereSQL = ""
        Me.BuscarCliente.Cfg05_OrderBySQL = ""
        Me.BuscarCliente.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCliente.Location = New System.Drawing.Point(257, 73)
        Me.BuscarCliente.Name = "BuscarCliente"
        Me.BuscarCliente.Size = New System.Drawing.Size(35, 22)
        Me.BuscarCliente.TabIndex = 83
        Me.BuscarCliente.TabStop = False
        Me.BuscarCliente.Text = "..."
        Me.BuscarCliente.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCliente.UseVisualStyleBackColor = False
        '
        'BuscarCodigo
        '
        Me.BuscarCodigo.BackColor = System.Drawing.Color.Transparent
        Me.BuscarCodigo.CausesValidation = False
        Me.BuscarCodigo.Cfg01_ControlEnlace = Nothing
        Me.BuscarCodigo.Cfg02_TablaSQL = Nothing
        Me.BuscarCodigo.Cfg03_ColumnasSQL = "*"
        Me.BuscarCodigo.Cfg04_WhereSQL = ""
        Me.BuscarCodigo.Cfg05_OrderBySQL = ""
        Me.BuscarCodigo.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCodigo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCodigo.Location = New System.Drawing.Point(257, 32)
        Me.BuscarCodigo.Name = "BuscarCodigo"
        Me.BuscarCodigo.Size = New System.Drawing.Size(35, 22)
        Me.BuscarCodigo.TabIndex = 82
        Me.BuscarCodigo.TabStop = False
        Me.BuscarCodigo.Text = "..."
        Me.BuscarCodigo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCodigo.UseVisualStyleBackColor = False
        '
        'LblPuntos
        '
        Me.LblPuntos.BackColor = System.Drawing.Color.Transparent
        Me.LblPuntos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPuntos.Location = New System.Drawing.Point(53, 197)
        Me.LblPuntos.Name = "LblPuntos"
        Me.LblPuntos.Size = New System.Drawing.Size(83, 18)
        Me.LblPuntos.TabIndex = 8
        Me.LblPuntos.Text = "Puntos"
        '
        'Puntos
        '
        TellaNoEditores1.BackColor = System.Drawing.Color.White
        TellaNoEditores1.BackColorDisabled = System.Drawing.Color.White
        TellaNoEditores1.FontData.Name = "Arial"
        TellaNoEditores1.FontData.SizeInPoints = 9.0!
        Me.Puntos.Appearance = TellaNoEditores1
        Me.Puntos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuntosManualesBindingSource, "Puntos", True))
        Me.Puntos.Location = New System.Drawing.Point(181, 193)
        Me.Puntos.Name = "Puntos"
        Me.Puntos.Size = New System.Drawing.Size(100, 22)
        Me.Puntos.TabIndex = 9
        Me.Puntos.Value = Nothing
        '
        'PuntosManualesBindingSource
        '
        Me.PuntosManualesBindingSource.DataMember = "Puntos_Manuales"
        Me.PuntosManualesBindingSource.DataSource = Me.DsPuntosManuales
        '
        'DsPuntosManuales
        '
        Me.DsPuntosManuales.DataSetName = "DsPuntosManuales"
        Me.DsPuntosManuales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MotivoLabel
        '
        Me.MotivoLabel.BackColor = System.Drawing.Color.Transparent
        Me.MotivoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoLabel.Location = New System.Drawing.Point(53, 158)
        Me.MotivoLabel.Name = "MotivoLabel"
        Me.MotivoLabel.Size = New System.Drawing.Size(83, 14)
        Me.MotivoLabel.TabIndex = 6
        Me.MotivoLabel.Text = "Motivo"
        '
        'Motivo
        '
        TellaNoEditores2.BackColor = System.Drawing.Color.White
        TellaNoEditores2.BackColorDisabled = System.Drawing.Color.White
        TellaNoEditores2.FontData.Name = "Arial"
        TellaNoEditores2.FontData.SizeInPoints = 9.0!
        Me.Motivo.Appearance = TellaNoEditores2
        Me.Motivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuntosManualesBindingSource, "Motivo", True))
        Me.Motivo.Location = New System.Drawing.Point(181, 156)
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(506, 22)
        Me.Motivo.TabIndex = 7
        '
        'FechaLabel
        '
        Me.FechaLabel.BackColor = System.Drawing.Color.Transparent
        Me.FechaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaLabel.Location = New System.Drawing.Point(53, 115)
        Me.FechaLabel.Name = "FechaLabel"
        Me.FechaLabel.Size = New System.Drawing.Size(99, 17)
        Me.FechaLabel.TabIndex = 4
        Me.FechaLabel.Text = "Fecha"
        '
        'Fecha
        '
        TellaNoEditores5.BackColor = System.Drawing.Color.White
        TellaNoEditores5.BackColorDisabled = System.Drawing.Color.White
        TellaNoEditores5.FontData.Name = "Arial"
        TellaNoEditores5.FontData.SizeInPoints = 9.0!
        Me.Fecha.Appearance = TellaNoEditores5
        Me.Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuntosManualesBindingSource, "Fecha", True))
        Me.Fecha.DataFilter = zFiltroGridFecha1
        Me.Fecha.Location = New System.Drawing.Point(181, 111)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(107, 22)
        Me.Fecha.TabIndex = 5
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.BackColor = System.Drawing.Color.Transparent
        Me.Codigo_ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(53, 76)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(122, 18)
        Me.Codigo_ClienteLabel.TabIndex = 2
        Me.Codigo_ClienteLabel.Text = "Código Cliente"
        '
        'Codigo_Cliente
        '
        TellaNoEditores3.BackColor = System.Drawing.Color.White
        TellaNoEditores3.BackColorDisabled = System.Drawing.Color.White
        TellaNoEditores3.FontData.Name = "Arial"
        TellaNoEditores3.FontData.SizeInPoints = 9.0!
        Me.Codigo_Cliente.Appearance = TellaNoEditores3
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuntosManualesBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Location = New System.Drawing.Point(181, 73)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(70, 22)
        Me.Codigo_Cliente.TabIndex = 3
        Me.Codigo_Cliente.Value = Nothing
        '
        'CodigoLabel
        '
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(53, 36)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(83, 18)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'Codigo
        '
        TellaNoEditores4.BackColor = System.Drawing.Color.White
        TellaNoEditores4.BackColorDisabled = System.Drawing.Color.White
        TellaNoEditores4.FontData.Name = "Arial"
        TellaNoEditores4.FontData.SizeInPoints = 9.0!
        Me.Codigo.Appearance = TellaNoEditores4
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuntosManualesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(181, 32)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(70, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'TabControl
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance5
        Me.TabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance1.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance1.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance1.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance1.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance1.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.TabControl.Appearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.TabControl.ClientAreaAppearance = Appearance2
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(25, 56)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(723, 277)
        Me.TabControl.TabIndex = 30
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(719, 251)
        '
        'PuntosManualesForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 351)
        Me.Name = "FormPuntosManuales"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Puntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuntosManualesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPuntosManuales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Puntos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PuntosManualesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPuntosManuales As CapaDatos.DsPuntosManuales
    Friend WithEvents Motivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarCliente As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BuscarCodigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents NombreCliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblPuntos As System.Windows.Forms.Label
    Friend WithEvents MotivoLabel As System.Windows.Forms.Label
    Friend WithEvents FechaLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_ClienteLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
End Class
