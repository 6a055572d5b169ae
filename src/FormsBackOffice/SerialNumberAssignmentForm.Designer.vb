Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialNumberAssignmentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As UltraGridBand = New UltraGridBand("DTIngredientes", -1)
        Dim UltraGridColumn5 As UltraGridColumn = New UltraGridColumn("Codigo")
        Dim UltraGridColumn6 As UltraGridColumn = New UltraGridColumn("Descripcion")
        Dim UltraGridColumn7 As UltraGridColumn = New UltraGridColumn("NumSerie")
        Dim UltraGridColumn8 As UltraGridColumn = New UltraGridColumn("NSerie")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ConfirmButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DismissButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Label2 = New System.Windows.Forms.Label
        Me.SeriesDataSet = New CapaDatos_Stocks.DsFabricacionesSeries
        Me.IngredientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UG = New CapaUtil.TellaNoGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ValidationErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialNumberEditor = New CapaUtil.TellaNoEditorTexto
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ConfirmButton)
        Me.PanelPie.Controls.Add(Me.DismissButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 403)
        Me.PanelPie.Size = New System.Drawing.Size(713, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(713, 472)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Appearance = Appearance28
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.ConHover = True
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ConfirmButton.Image = Nothing
        Me.ConfirmButton.Location = New System.Drawing.Point(489, 10)
        Me.ConfirmButton.Name = "cmdAceptar"
        Me.ConfirmButton.PressedAppearance = Appearance28
        Me.ConfirmButton.Size = New System.Drawing.Size(187, 43)
        Me.ConfirmButton.TabIndex = 1
        Me.ConfirmButton.Text = "ACEPTAR"
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfirmButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DismissButton
        '
        Me.DismissButton.Appearance = Appearance29
        Me.DismissButton.BackColor = System.Drawing.Color.Transparent
        Me.DismissButton.ConHover = True
        Me.DismissButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DismissButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DismissButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.DismissButton.Image = Nothing
        Me.DismissButton.Location = New System.Drawing.Point(34, 10)
        Me.DismissButton.Name = "cmdCancelar"
        Me.DismissButton.PressedAppearance = Appearance29
        Me.DismissButton.Size = New System.Drawing.Size(186, 46)
        Me.DismissButton.TabIndex = 0
        Me.DismissButton.Text = "CANCELAR"
        Me.DismissButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DismissButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Unidad"
        '
        'SeriesDataSet
        '
        Me.SeriesDataSet.DataSetName = "DsFabricacionesSeries"
        Me.SeriesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IngredientsBindingSource
        '
        Me.IngredientsBindingSource.DataMember = "DTIngredientes"
        Me.IngredientsBindingSource.DataSource = Me.SeriesDataSet
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.IngredientsBindingSource
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance30
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 129
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Width = 306
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.Width = 157
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance31.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance36
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance39
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.UG.Location = New System.Drawing.Point(8, 47)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(685, 336)
        Me.UG.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(128, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "1 de 5"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(312, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 15)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "Número de Serie"
        '
        'ValidationErrorProvider
        '
        Me.ValidationErrorProvider.ContainerControl = Me
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "DTProductos"
        Me.ProductsBindingSource.DataSource = Me.SeriesDataSet
        '
        'SerialNumberEditor
        '
        Me.SerialNumberEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "NumSerie", True))
        Me.SerialNumberEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SerialNumberEditor.Location = New System.Drawing.Point(440, 11)
        Me.SerialNumberEditor.Name = "txtSerieProducto"
        Me.SerialNumberEditor.Size = New System.Drawing.Size(202, 22)
        Me.SerialNumberEditor.TabIndex = 94
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.UG)
        Me.Panel1.Controls.Add(Me.SerialNumberEditor)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(701, 391)
        Me.Panel1.TabIndex = 95
        '
        'FormFabricacionSeries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 472)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormFabricacionSeries"
        Me.Text = "ASIGNACIÓN DE NÚMEROS DE SERIE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DismissButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SeriesDataSet As CapaDatos_Stocks.DsFabricacionesSeries
    Friend WithEvents IngredientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UG As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ValidationErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents SerialNumberEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
