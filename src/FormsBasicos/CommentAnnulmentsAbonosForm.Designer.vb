<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommentAnnulmentsAbonosForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Comentario = New CapaUtil.TellaNoEditorOption()
        Me.CommentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComentariosAnulacionesAbonos = New CapaDatos.DsComentariosAnulacionesAbonos()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.MainTab = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Tipo_Comentario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComentariosAnulacionesAbonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTab)
        Me.PanelPpal.Size = New System.Drawing.Size(693, 343)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTab, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(675, 260)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Tipo_Comentario)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(663, 252)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Tipo_Comentario
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Tipo_Comentario.Appearance = Appearance1
        Me.Tipo_Comentario.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Comentario.BloquearEdicion = False
        Me.Tipo_Comentario.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Comentario.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Tipo_Comentario", True))
        Me.Tipo_Comentario.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Comentario para Abonos"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Comentario para Anulaciones"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Comentario para Invitaciones"
        Me.Tipo_Comentario.Items.Add(ValueListItem1)
        Me.Tipo_Comentario.Items.Add(ValueListItem2)
        Me.Tipo_Comentario.Items.Add(ValueListItem3)
        Me.Tipo_Comentario.ItemSpacingHorizontal = 2
        Me.Tipo_Comentario.ItemSpacingVertical = 4
        Me.Tipo_Comentario.Location = New System.Drawing.Point(159, 123)
        Me.Tipo_Comentario.Name = "Tipo_Comentario"
        Me.Tipo_Comentario.Size = New System.Drawing.Size(299, 70)
        Me.Tipo_Comentario.TabIndex = 82
        '
        'CommentBindingSource
        '
        Me.CommentBindingSource.DataMember = "Comentarios_Abonos_Anulaciones"
        Me.CommentBindingSource.DataSource = Me.DsComentariosAnulacionesAbonos
        '
        'DsComentariosAnulacionesAbonos
        '
        Me.DsComentariosAnulacionesAbonos.DataSetName = "DsComentariosAnulacionesAbonos"
        Me.DsComentariosAnulacionesAbonos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(159, 88)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(439, 22)
        Me.Descripcion.TabIndex = 81
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(159, 60)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(61, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(226, 60)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(65, 64)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(65, 92)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'MainTab
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTab.ActiveTabAppearance = Appearance3
        Me.MainTab.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTab.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTab.ClientAreaAppearance = Appearance5
        Me.MainTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTab.Location = New System.Drawing.Point(8, 48)
        Me.MainTab.Name = "Marco"
        Me.MainTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTab.Size = New System.Drawing.Size(679, 286)
        Me.MainTab.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTab.TabStop = False
        Me.MainTab.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(675, 260)
        '
        'CommentAnnulmentsAbonosForm
        '
        Me.ClientSize = New System.Drawing.Size(693, 343)
        Me.Name = "FormComentarioAnulacionesAbonos"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Tipo_Comentario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComentariosAnulacionesAbonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTab As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents CommentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsComentariosAnulacionesAbonos As CapaDatos.DsComentariosAnulacionesAbonos
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Comentario As CapaUtil.TellaNoEditorOption
End Class
