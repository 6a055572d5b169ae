<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeSetupPage
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DtDatosPantalla_Layout_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtDatosPantalla", -1)
        Dim Codigo_Layout_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Descripcion_Layout_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EmployeeNameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.AddEmployeeButton = New CapaUtil.TellaNoBotonClick()
        Me.ExistingEmployeesLabel = New System.Windows.Forms.Label()
        Me.EmployeeGrid = New CapaUtil.TellaNoGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ConfigDataSet = New FormsUtilidades.DsWizarConfigInicial()
        Me.PlaceholderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RemoveEmployeeButton = New CapaUtil.TellaNoBotonClick()
        CType(Me.EmployeeNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlaceholderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(24, 18)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(131, 20)
        Me.TitleLabel.TabIndex = 7
        Me.TitleLabel.Text = "Titulo"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(644, 18)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Introduzca el nombre de los diferentes empleados utilizando el botón de Añadir Em" & _
    "pleado"
        '
        'EmployeeNameEditor
        '
        Me.EmployeeNameEditor.Location = New System.Drawing.Point(27, 124)
        Me.EmployeeNameEditor.Name = "nNombreEmpleado"
        Me.EmployeeNameEditor.Size = New System.Drawing.Size(482, 27)
        Me.EmployeeNameEditor.TabIndex = 108
        '
        'AddEmployeeButton
        '
        Me.AddEmployeeButton.CausesValidation = False
        Me.AddEmployeeButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEmployeeButton.Location = New System.Drawing.Point(515, 125)
        Me.AddEmployeeButton.Name = "AddEmpleado"
        Me.AddEmployeeButton.Size = New System.Drawing.Size(143, 26)
        Me.AddEmployeeButton.TabIndex = 109
        Me.AddEmployeeButton.TabStop = False
        Me.AddEmployeeButton.Text = "Añadir Empleado"
        Me.AddEmployeeButton.UseVisualStyleBackColor = True
        '
        'ExistingEmployeesLabel
        '
        Me.ExistingEmployeesLabel.AutoSize = True
        Me.ExistingEmployeesLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExistingEmployeesLabel.Location = New System.Drawing.Point(35, 178)
        Me.ExistingEmployeesLabel.Name = "LabelTerminalesExistentes"
        Me.ExistingEmployeesLabel.Size = New System.Drawing.Size(170, 19)
        Me.ExistingEmployeesLabel.TabIndex = 111
        Me.ExistingEmployeesLabel.Text = "Empleados añadidos"
        '
        'EmployeeGrid
        '
        Me.EmployeeGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EmployeeGrid.ArribaAbajo = False
        Me.EmployeeGrid.AsignarLayoutEdicion = False
        Me.EmployeeGrid.AsignarLayoutLectura = True
        Me.EmployeeGrid.BloquearEdicion = False
        Me.EmployeeGrid.DataSource = Me.EmployeeBindingSource
        Me.EmployeeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Codigo_Layout_0.Header.VisiblePosition = 0
        Descripcion_Layout_0.Header.VisiblePosition = 1
        DtDatosPantalla_Layout_0.Columns.AddRange(New Object() {Codigo_Layout_0, Descripcion_Layout_0})
        Me.EmployeeGrid.DisplayLayout.BandsSerializer.Add(DtDatosPantalla_Layout_0)
        Me.EmployeeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.EmployeeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.EmployeeGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.EmployeeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.EmployeeGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.EmployeeGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.EmployeeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance17.BackColor = System.Drawing.Color.Lavender
        Appearance17.BackColor2 = System.Drawing.Color.SlateGray
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Appearance17.ForeColor = System.Drawing.Color.Black
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.EmployeeGrid.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.EmployeeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EmployeeGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance52
        Appearance18.BackColor = System.Drawing.Color.Lavender
        Appearance18.ForeColor = System.Drawing.Color.Black
        Me.EmployeeGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Me.EmployeeGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Me.EmployeeGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.EmployeeGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.EmployeeGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.EmployeeGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance20.BackColor = System.Drawing.Color.SlateGray
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Me.EmployeeGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance20
        Me.EmployeeGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeGrid.Location = New System.Drawing.Point(27, 199)
        Me.EmployeeGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.EmployeeGrid.Name = "ListaEmpleados"
        Me.EmployeeGrid.Size = New System.Drawing.Size(482, 294)
        Me.EmployeeGrid.TabIndex = 110
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(485, 18)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Nombre primer empleado"
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsWizarConfigInicial"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlaceholderBindingSource
        '
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataMember = "DtDatosPantalla"
        Me.EmployeeBindingSource.DataSource = Me.ConfigDataSet
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(515, 372)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(462, 43)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "Para eliminar algún empleado de la lista, seleccione la línea y utilice el botón " & _
    "Anular Empleado "
        '
        'RemoveEmployeeButton
        '
        Me.RemoveEmployeeButton.CausesValidation = False
        Me.RemoveEmployeeButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveEmployeeButton.Location = New System.Drawing.Point(518, 418)
        Me.RemoveEmployeeButton.Name = "AnularEmpleado"
        Me.RemoveEmployeeButton.Size = New System.Drawing.Size(143, 26)
        Me.RemoveEmployeeButton.TabIndex = 114
        Me.RemoveEmployeeButton.TabStop = False
        Me.RemoveEmployeeButton.Text = "Anular Empleado"
        Me.RemoveEmployeeButton.UseVisualStyleBackColor = True
        '
        'EmployeeSetupPage
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RemoveEmployeeButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExistingEmployeesLabel)
        Me.Controls.Add(Me.EmployeeGrid)
        Me.Controls.Add(Me.AddEmployeeButton)
        Me.Controls.Add(Me.EmployeeNameEditor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TitleLabel)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PaginaWizardEmpleados"
        Me.Size = New System.Drawing.Size(967, 523)
        CType(Me.EmployeeNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaceholderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EmployeeNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AddEmployeeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExistingEmployeesLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ConfigDataSet As FormsUtilidades.DsWizarConfigInicial
    Friend WithEvents PlaceholderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RemoveEmployeeButton As CapaUtil.TellaNoBotonClick
End Class
