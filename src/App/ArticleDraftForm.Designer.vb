<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ArticleDraftForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArticleDraftForm))
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ValidationProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DeleteLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SearchDepartmentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DepartmentGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SearchDepartmentButton)
        Me.PanelPie.Controls.Add(Me.DeleteLineButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 413)
        Me.PanelPie.Size = New System.Drawing.Size(925, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DepartmentGrid)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Controls.Add(Me.Label8)
        Me.PanelPpal.Size = New System.Drawing.Size(925, 482)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label8, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DepartmentGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ValidationProvider
        '
        Me.ValidationProvider.ContainerControl = Me
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.Appearance = Appearance9
        Me.DeleteLineButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteLineButton.ConHover = True
        Me.DeleteLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeleteLineButton.Image = Nothing
        Me.DeleteLineButton.Location = New System.Drawing.Point(724, 15)
        Me.DeleteLineButton.Name = "btnBorrarLinea"
        Me.DeleteLineButton.PressedAppearance = Appearance9
        Me.DeleteLineButton.Size = New System.Drawing.Size(132, 37)
        Me.DeleteLineButton.TabIndex = 69
        Me.DeleteLineButton.Text = "BORRAR LÍNEA "
        Me.DeleteLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance24
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(66, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance24
        Me.CancelButton.Size = New System.Drawing.Size(132, 37)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance4
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(270, 15)
        Me.DeleteButton.Name = "btnBorrar"
        Me.DeleteButton.PressedAppearance = Appearance4
        Me.DeleteButton.Size = New System.Drawing.Size(132, 37)
        Me.DeleteButton.TabIndex = 67
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(7, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(591, 402)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(605, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(314, 60)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Departamentos a Excluir en el Proceso de Borrado."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchDepartmentButton
        '
        Me.SearchDepartmentButton.Appearance = Appearance14
        Me.SearchDepartmentButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDepartmentButton.ConHover = True
        Me.SearchDepartmentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchDepartmentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDepartmentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SearchDepartmentButton.Image = Nothing
        Me.SearchDepartmentButton.Location = New System.Drawing.Point(474, 15)
        Me.SearchDepartmentButton.Name = "btnBuscarDepar"
        Me.SearchDepartmentButton.PressedAppearance = Appearance14
        Me.SearchDepartmentButton.Size = New System.Drawing.Size(178, 37)
        Me.SearchDepartmentButton.TabIndex = 70
        Me.SearchDepartmentButton.Text = "BUSCAR DEPARTAMENTO"
        Me.SearchDepartmentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchDepartmentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DepartmentGrid
        '
        Me.DepartmentGrid.ArribaAbajo = False
        Me.DepartmentGrid.AsignarLayoutEdicion = False
        Me.DepartmentGrid.AsignarLayoutLectura = False
        Me.DepartmentGrid.BloquearEdicion = False
        Me.DepartmentGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.DepartmentGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.PrefixWithEmptyCell
        Me.DepartmentGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DepartmentGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.DepartmentGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.DepartmentGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.DepartmentGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.DepartmentGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.DepartmentGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.DepartmentGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Me.DepartmentGrid.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Me.DepartmentGrid.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Me.DepartmentGrid.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.DepartmentGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.DepartmentGrid.DisplayLayout.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Me.DepartmentGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.DepartmentGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DepartmentGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.DepartmentGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DepartmentGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Me.DepartmentGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DepartmentGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.DepartmentGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DepartmentGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DepartmentGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.DepartmentGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Default
        Me.DepartmentGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.DepartmentGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DepartmentGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentGrid.Location = New System.Drawing.Point(605, 68)
        Me.DepartmentGrid.Name = "UG"
        Me.DepartmentGrid.Size = New System.Drawing.Size(313, 339)
        Me.DepartmentGrid.TabIndex = 72
        '
        'ArticleDraftForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 482)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormBorradorDeArticulos"
        Me.ShowInTaskbar = False
        Me.Text = "BORRADOR DE ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ValidationProvider As ErrorProvider
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DepartmentGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SearchDepartmentButton As CapaUtil.TellaNoBotonSinFoco
End Class
