<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConceptosCajaForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FpMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.FpLinkedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.FpSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Opcion_Concepto = New CapaUtil.TellaNoEditorOption
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConceptosDataSet = New CapaDatos.DsConceptosCaja
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.LblConcepto = New System.Windows.Forms.Label
        Me.Concepto = New CapaUtil.TellaNoEditorTexto
        Me.LblDescripcion_Apunte = New System.Windows.Forms.Label
        Me.Descripcion_Apunte = New CapaUtil.TellaNoEditorTexto
        Me.LblFP_Defecto = New System.Windows.Forms.Label
        Me.FP_Defecto = New CapaUtil.TellaNoEditorNumerico
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Opcion_Concepto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Concepto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Apunte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FP_Defecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(764, 354)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 272)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.FpMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.FpLinkedLabel)
        Me.GroupBox1.Controls.Add(Me.FpSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.Opcion_Concepto)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblConcepto)
        Me.GroupBox1.Controls.Add(Me.Concepto)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion_Apunte)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Apunte)
        Me.GroupBox1.Controls.Add(Me.LblFP_Defecto)
        Me.GroupBox1.Controls.Add(Me.FP_Defecto)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(734, 264)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'FpMaintenanceButton
        '
        Me.FpMaintenanceButton.CausesValidation = False
        Me.FpMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.FpMaintenanceButton.Cfg02_FormMto = Nothing
        Me.FpMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FpMaintenanceButton.Location = New System.Drawing.Point(323, 188)
        Me.FpMaintenanceButton.Name = "MtoFP"
        Me.FpMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.FpMaintenanceButton.TabIndex = 398
        Me.FpMaintenanceButton.TabStop = False
        Me.FpMaintenanceButton.Text = ">>"
        Me.FpMaintenanceButton.UseVisualStyleBackColor = True
        '
        'FpLinkedLabel
        '
        Me.FpLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FpLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FpLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.FpLinkedLabel.cfg02_TablaLectura = Nothing
        Me.FpLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.FpLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.FpLinkedLabel.Location = New System.Drawing.Point(364, 188)
        Me.FpLinkedLabel.Name = "ZlblFormaPago"
        Me.FpLinkedLabel.Size = New System.Drawing.Size(323, 22)
        Me.FpLinkedLabel.TabIndex = 397
        Me.FpLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FpLinkedLabel.UseMnemonic = False
        '
        'FpSearchButton
        '
        Me.FpSearchButton.CausesValidation = False
        Me.FpSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FpSearchButton.Cfg02_TablaSQL = Nothing
        Me.FpSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FpSearchButton.Cfg04_WhereSQL = ""
        Me.FpSearchButton.Cfg05_OrderBySQL = ""
        Me.FpSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FpSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FpSearchButton.Location = New System.Drawing.Point(282, 188)
        Me.FpSearchButton.Name = "FPBuscar"
        Me.FpSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.FpSearchButton.TabIndex = 80
        Me.FpSearchButton.TabStop = False
        Me.FpSearchButton.Text = "..."
        Me.FpSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FpSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(282, 54)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Opcion_Concepto
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.Opcion_Concepto.Appearance = Appearance7
        Me.Opcion_Concepto.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Concepto.BloquearEdicion = False
        Me.Opcion_Concepto.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Concepto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConceptosBindingSource, "Opcion_Concepto", True))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Center
        Me.Opcion_Concepto.ItemAppearance = Appearance6
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance9
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Entrada"
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        ValueListItem5.Appearance = Appearance10
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Salida"
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        ValueListItem6.Appearance = Appearance8
        ValueListItem6.DataValue = 3
        ValueListItem6.DisplayText = "Indistinto"
        Me.Opcion_Concepto.Items.Add(ValueListItem4)
        Me.Opcion_Concepto.Items.Add(ValueListItem5)
        Me.Opcion_Concepto.Items.Add(ValueListItem6)
        Me.Opcion_Concepto.ItemSpacingVertical = 1
        Me.Opcion_Concepto.Location = New System.Drawing.Point(51, 136)
        Me.Opcion_Concepto.Name = "Opcion_Concepto"
        Me.Opcion_Concepto.Size = New System.Drawing.Size(298, 48)
        Me.Opcion_Concepto.TabIndex = 10
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos_Caja"
        Me.ConceptosBindingSource.DataSource = Me.ConceptosDataSet
        '
        'ConceptosDataSet
        '
        Me.ConceptosDataSet.DataSetName = "DsConceptosCaja"
        Me.ConceptosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(48, 58)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConceptosBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(224, 54)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(52, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'LblConcepto
        '
        Me.LblConcepto.AutoSize = True
        Me.LblConcepto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConcepto.Location = New System.Drawing.Point(48, 84)
        Me.LblConcepto.Name = "LblConcepto"
        Me.LblConcepto.Size = New System.Drawing.Size(61, 15)
        Me.LblConcepto.TabIndex = 2
        Me.LblConcepto.Text = "Concepto"
        '
        'Concepto
        '
        Me.Concepto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConceptosBindingSource, "Concepto", True))
        Me.Concepto.Location = New System.Drawing.Point(224, 80)
        Me.Concepto.Name = "Concepto"
        Me.Concepto.Size = New System.Drawing.Size(463, 22)
        Me.Concepto.TabIndex = 3
        '
        'LblDescripcion_Apunte
        '
        Me.LblDescripcion_Apunte.AutoSize = True
        Me.LblDescripcion_Apunte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion_Apunte.Location = New System.Drawing.Point(48, 111)
        Me.LblDescripcion_Apunte.Name = "LblDescripcion_Apunte"
        Me.LblDescripcion_Apunte.Size = New System.Drawing.Size(118, 15)
        Me.LblDescripcion_Apunte.TabIndex = 4
        Me.LblDescripcion_Apunte.Text = "Descripción Apunte"
        '
        'Descripcion_Apunte
        '
        Me.Descripcion_Apunte.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConceptosBindingSource, "Descripcion_Apunte", True))
        Me.Descripcion_Apunte.Location = New System.Drawing.Point(224, 107)
        Me.Descripcion_Apunte.Name = "Descripcion_Apunte"
        Me.Descripcion_Apunte.Size = New System.Drawing.Size(463, 22)
        Me.Descripcion_Apunte.TabIndex = 5
        '
        'LblFP_Defecto
        '
        Me.LblFP_Defecto.AutoSize = True
        Me.LblFP_Defecto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFP_Defecto.Location = New System.Drawing.Point(48, 192)
        Me.LblFP_Defecto.Name = "LblFP_Defecto"
        Me.LblFP_Defecto.Size = New System.Drawing.Size(161, 15)
        Me.LblFP_Defecto.TabIndex = 8
        Me.LblFP_Defecto.Text = "Forma de Pago por Defecto"
        '
        'FP_Defecto
        '
        Me.FP_Defecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConceptosBindingSource, "FP_Defecto", True))
        Me.FP_Defecto.Location = New System.Drawing.Point(224, 188)
        Me.FP_Defecto.Name = "FP_Defecto"
        Me.FP_Defecto.Size = New System.Drawing.Size(52, 22)
        Me.FP_Defecto.TabIndex = 9
        Me.FP_Defecto.Value = Nothing
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance4
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 48)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 298)
        Me.MainTabControl.TabIndex = 30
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
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 272)
        '
        'FormConceptosCaja
        '
        Me.ClientSize = New System.Drawing.Size(764, 354)
        Me.Name = "FormConceptosCaja"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Opcion_Concepto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Concepto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Apunte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FP_Defecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Opcion_Concepto As CapaUtil.TellaNoEditorOption
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosDataSet As CapaDatos.DsConceptosCaja
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblConcepto As System.Windows.Forms.Label
    Friend WithEvents Concepto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDescripcion_Apunte As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Apunte As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblFP_Defecto As System.Windows.Forms.Label
    Friend WithEvents FP_Defecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FpSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FpMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents FpLinkedLabel As CapaUtil.TellaNoLabelAsociado
End Class
