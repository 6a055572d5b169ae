<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigDisenyos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigDisenyos))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyCampo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seccion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreCampoAsociado")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyTabla")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrFormato")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hosteleria")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discoteca")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peluqueria")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Panaderia")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comercio")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TallaYColor")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lite")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Condicion1")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Resultado1")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Condicion2")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Resultado2")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Condicion3")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Resultado3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SoloCodigoBarras")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMultiline")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodTraduc")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaFormato")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodTraducResultado1")
        Me.CamposAsociadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeccionBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SeccionBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonCambiarColumna = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripCopiar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripPegar = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripCargarGuardarMasivo = New System.Windows.Forms.ToolStripLabel()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.CamposAsociadosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SeccionUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SeccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.zDsImpresionConfigDisenyo = New CapaUtil.zDsConfiguracionDisenyo()
        CType(Me.CamposAsociadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeccionBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SeccionBindingNavigator.SuspendLayout()
        CType(Me.CamposAsociadosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeccionUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeccionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zDsImpresionConfigDisenyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CamposAsociadosBindingSource
        '
        Me.CamposAsociadosBindingSource.DataMember = "Seccion_CamposAsociados"
        Me.CamposAsociadosBindingSource.DataSource = Me.SeccionBindingSource
        '
        'SeccionBindingNavigator
        '
        Me.SeccionBindingNavigator.AddNewItem = Nothing
        Me.SeccionBindingNavigator.BindingSource = Me.SeccionBindingSource
        Me.SeccionBindingNavigator.CountItem = Nothing
        Me.SeccionBindingNavigator.DeleteItem = Nothing
        Me.SeccionBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeccionBindingNavigatorSaveItem, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButtonCambiarColumna, Me.ToolStripCopiar, Me.ToolStripPegar, Me.ToolStripSeparator2, Me.ToolStripCargarGuardarMasivo})
        Me.SeccionBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SeccionBindingNavigator.MoveFirstItem = Nothing
        Me.SeccionBindingNavigator.MoveLastItem = Nothing
        Me.SeccionBindingNavigator.MoveNextItem = Nothing
        Me.SeccionBindingNavigator.MovePreviousItem = Nothing
        Me.SeccionBindingNavigator.Name = "SeccionBindingNavigator"
        Me.SeccionBindingNavigator.PositionItem = Nothing
        Me.SeccionBindingNavigator.Size = New System.Drawing.Size(1228, 25)
        Me.SeccionBindingNavigator.TabIndex = 0
        Me.SeccionBindingNavigator.Text = "BindingNavigator1"
        '
        'SeccionBindingNavigatorSaveItem
        '
        Me.SeccionBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SeccionBindingNavigatorSaveItem.Image = My.Resources.ResourcesBase.F5
        Me.SeccionBindingNavigatorSaveItem.Name = "SeccionBindingNavigatorSaveItem"
        Me.SeccionBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SeccionBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton1.Text = "CARGAR"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonCambiarColumna
        '
        Me.ToolStripButtonCambiarColumna.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripButtonCambiarColumna.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonCambiarColumna.Image = CType(resources.GetObject("ToolStripButtonCambiarColumna.Image"), System.Drawing.Image)
        Me.ToolStripButtonCambiarColumna.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCambiarColumna.Name = "ToolStripButtonCambiarColumna"
        Me.ToolStripButtonCambiarColumna.Size = New System.Drawing.Size(125, 22)
        Me.ToolStripButtonCambiarColumna.Text = "CAMBIAR COLUMNA"
        '
        'ToolStripCopiar
        '
        Me.ToolStripCopiar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripCopiar.Image = CType(resources.GetObject("ToolStripCopiar.Image"), System.Drawing.Image)
        Me.ToolStripCopiar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCopiar.Name = "ToolStripCopiar"
        Me.ToolStripCopiar.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripCopiar.Text = "Copiar"
        '
        'ToolStripPegar
        '
        Me.ToolStripPegar.Name = "ToolStripPegar"
        Me.ToolStripPegar.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripPegar.Text = "Pegar"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripCargarGuardarMasivo
        '
        Me.ToolStripCargarGuardarMasivo.Name = "ToolStripCargarGuardarMasivo"
        Me.ToolStripCargarGuardarMasivo.Size = New System.Drawing.Size(137, 22)
        Me.ToolStripCargarGuardarMasivo.Text = "Cargar y Guardar masivo"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CamposAsociadosUltraGrid
        '
        Me.CamposAsociadosUltraGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CamposAsociadosUltraGrid.DataSource = Me.CamposAsociadosBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn8.Header.Caption = "Hos"
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.Caption = "Dis"
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn11.Header.Caption = "Pel"
        UltraGridColumn11.Header.VisiblePosition = 8
        UltraGridColumn12.Header.Caption = "Pan"
        UltraGridColumn12.Header.VisiblePosition = 9
        UltraGridColumn13.Header.Caption = "Tda"
        UltraGridColumn13.Header.VisiblePosition = 10
        UltraGridColumn14.Header.Caption = "TyC"
        UltraGridColumn14.Header.VisiblePosition = 11
        UltraGridColumn15.Header.VisiblePosition = 12
        UltraGridColumn16.Header.VisiblePosition = 13
        UltraGridColumn19.Header.VisiblePosition = 14
        UltraGridColumn20.Header.VisiblePosition = 15
        UltraGridColumn21.Header.VisiblePosition = 16
        UltraGridColumn22.Header.VisiblePosition = 17
        UltraGridColumn23.Header.VisiblePosition = 18
        UltraGridColumn24.Header.VisiblePosition = 19
        UltraGridColumn25.Header.VisiblePosition = 20
        UltraGridColumn7.Header.VisiblePosition = 21
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn17.Header.VisiblePosition = 22
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn8, UltraGridColumn9, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn7, UltraGridColumn6, UltraGridColumn17})
        Me.CamposAsociadosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.RowFilterAction = Infragistics.Win.UltraWinGrid.RowFilterAction.AppearanceAndRowHiding
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.CamposAsociadosUltraGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CamposAsociadosUltraGrid.Location = New System.Drawing.Point(0, 251)
        Me.CamposAsociadosUltraGrid.Name = "CamposAsociadosUltraGrid"
        Me.CamposAsociadosUltraGrid.Size = New System.Drawing.Size(1228, 220)
        Me.CamposAsociadosUltraGrid.TabIndex = 2
        '
        'SeccionUltraGrid
        '
        Me.SeccionUltraGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeccionUltraGrid.DataSource = Me.SeccionBindingSource
        Me.SeccionUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Me.SeccionUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.SeccionUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.SeccionUltraGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeccionUltraGrid.Location = New System.Drawing.Point(0, 25)
        Me.SeccionUltraGrid.Name = "SeccionUltraGrid"
        Me.SeccionUltraGrid.Size = New System.Drawing.Size(1228, 220)
        Me.SeccionUltraGrid.TabIndex = 2
        '
        'SeccionBindingSource
        '
        Me.SeccionBindingSource.DataMember = "Seccion"
        Me.SeccionBindingSource.DataSource = Me.zDsImpresionConfigDisenyo
        '
        'zDsImpresionConfigDisenyo
        '
        Me.zDsImpresionConfigDisenyo.DataSetName = "zDsImpresionConfigDisenyo"
        Me.zDsImpresionConfigDisenyo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormConfigDisenyos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1228, 471)
        Me.Controls.Add(Me.SeccionUltraGrid)
        Me.Controls.Add(Me.CamposAsociadosUltraGrid)
        Me.Controls.Add(Me.SeccionBindingNavigator)
        Me.Name = "FormConfigDisenyos"
        Me.Text = "Configuración de Disenyos"
        CType(Me.CamposAsociadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeccionBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SeccionBindingNavigator.ResumeLayout(False)
        Me.SeccionBindingNavigator.PerformLayout()
        CType(Me.CamposAsociadosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeccionUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeccionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zDsImpresionConfigDisenyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents zDsImpresionConfigDisenyo As CapaUtil.zDsConfiguracionDisenyo
    Friend WithEvents SeccionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeccionBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents SeccionBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CamposAsociadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CamposAsociadosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SeccionUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ToolStripButtonCambiarColumna As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCopiar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripPegar As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripCargarGuardarMasivo As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
