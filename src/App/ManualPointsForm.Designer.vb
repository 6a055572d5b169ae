<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualPointsForm
    Inherits CapaUtil.zFormBase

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
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Puntos = New CapaUtil.TellaNoEditorNumerico()
        Me.PointsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPuntosManuales = New CapaDatos.DsPuntosManuales()
        Me.Motivo = New CapaUtil.TellaNoEditorTexto()
        Me.Fecha = New CapaUtil.TellaNoEditorFecha()
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ClientNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPuntos = New System.Windows.Forms.Label()
        Me.MotivoLabel = New System.Windows.Forms.Label()
        Me.FechaLabel = New System.Windows.Forms.Label()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Puntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPuntosManuales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 351)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Puntos)
        Me.UltraTabPageControl1.Controls.Add(Me.Motivo)
        Me.UltraTabPageControl1.Controls.Add(Me.Fecha)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo_Cliente)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.ClientNameLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.ClientSearchButton)
        Me.UltraTabPageControl1.Controls.Add(Me.CodeSearchButton)
        Me.UltraTabPageControl1.Controls.Add(Me.LblPuntos)
        Me.UltraTabPageControl1.Controls.Add(Me.MotivoLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.FechaLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo_ClienteLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(719, 251)
        '
        'Puntos
        '
        Me.Puntos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PointsBindingSource, "Puntos", True))
        Me.Puntos.Location = New System.Drawing.Point(181, 194)
        Me.Puntos.Name = "Puntos"
        Me.Puntos.Size = New System.Drawing.Size(100, 22)
        Me.Puntos.TabIndex = 89
        Me.Puntos.Value = Nothing
        '
        'PointsBindingSource
        '
        Me.PointsBindingSource.DataMember = "Puntos_ManualesSDO"
        Me.PointsBindingSource.DataSource = Me.DsPuntosManuales
        '
        'DsPuntosManuales
        '
        Me.DsPuntosManuales.DataSetName = "DsPuntosManuales"
        Me.DsPuntosManuales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Motivo
        '
        Me.Motivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PointsBindingSource, "Motivo", True))
        Me.Motivo.Location = New System.Drawing.Point(181, 156)
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(506, 22)
        Me.Motivo.TabIndex = 88
        '
        'Fecha
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha.Appearance = Appearance1
        Me.Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PointsBindingSource, "Fecha", True))
        Me.Fecha.DataFilter = zFiltroGridFecha1
        Me.Fecha.Location = New System.Drawing.Point(181, 112)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(107, 22)
        Me.Fecha.TabIndex = 87
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PointsBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Location = New System.Drawing.Point(181, 74)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(70, 22)
        Me.Codigo_Cliente.TabIndex = 86
        Me.Codigo_Cliente.Value = Nothing
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PointsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(181, 32)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(70, 22)
        Me.Codigo.TabIndex = 85
        Me.Codigo.Value = Nothing
        '
        'ClientNameLabel
        '
        Me.ClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientNameLabel.Cfg01_ControlEnlace = Nothing
        Me.ClientNameLabel.cfg02_TablaLectura = Nothing
        Me.ClientNameLabel.cfg03_ColumnaLectura = Nothing
        Me.ClientNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.ClientNameLabel.Location = New System.Drawing.Point(298, 73)
        Me.ClientNameLabel.Name = "LblNombreCliente"
        Me.ClientNameLabel.Size = New System.Drawing.Size(389, 22)
        Me.ClientNameLabel.TabIndex = 84
        Me.ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClientNameLabel.UseMnemonic = False
        '
        'ClientSearchButton
        '
        Me.ClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ClientSearchButton.CausesValidation = False
        Me.ClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClientSearchButton.Cfg04_WhereSQL = ""
        Me.ClientSearchButton.Cfg05_OrderBySQL = ""
        Me.ClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButton.Location = New System.Drawing.Point(257, 73)
        Me.ClientSearchButton.Name = "BuscarCliente"
        Me.ClientSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.ClientSearchButton.TabIndex = 83
        Me.ClientSearchButton.TabStop = False
        Me.ClientSearchButton.Text = "..."
        Me.ClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClientSearchButton.UseVisualStyleBackColor = False
        '
        'CodeSearchButton
        '
        Me.CodeSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.CodeSearchButton.CausesValidation = False
        Me.CodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodeSearchButton.Cfg04_WhereSQL = ""
        Me.CodeSearchButton.Cfg05_OrderBySQL = ""
        Me.CodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeSearchButton.Location = New System.Drawing.Point(257, 32)
        Me.CodeSearchButton.Name = "BuscarCodigo"
        Me.CodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.CodeSearchButton.TabIndex = 82
        Me.CodeSearchButton.TabStop = False
        Me.CodeSearchButton.Text = "..."
        Me.CodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodeSearchButton.UseVisualStyleBackColor = False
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
        'MainTabs
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance2
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance4
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(25, 57)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(723, 277)
        Me.MainTabs.TabIndex = 30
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
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(719, 251)
        '
        'FormPuntosManuales_SDO
        '
        Me.ClientSize = New System.Drawing.Size(774, 351)
        Me.Name = "FormPuntosManuales_SDO"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Puntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPuntosManuales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClientNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblPuntos As System.Windows.Forms.Label
    Friend WithEvents MotivoLabel As System.Windows.Forms.Label
    Friend WithEvents FechaLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_ClienteLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Motivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PointsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPuntosManuales As CapaDatos.DsPuntosManuales
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puntos As CapaUtil.TellaNoEditorNumerico

End Class
