<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImpresorasPorSalones
    Inherits CapaUtil.zFormBase

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresora")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BsImpresorasPorSalones = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImpresorasPorSalones = New CapaDatosCocina.DsImpresorasPorSalones()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblAviso = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        ' BsImpresorasPorSalones is not initialised in two steps and is set first: Mono drops a source's
        ' DataMember that its DataSource doesn't list yet, and the lines' source names its relation.
        CType(Me.DsImpresorasPorSalones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LblAviso)
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Controls.Add(Me.Grid)
        Me.PanelPpal.Size = New System.Drawing.Size(716, 600)
        Me.PanelPpal.Controls.SetChildIndex(Me.Grid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LblAviso, 0)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource
        Appearance1.BackColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        UltraScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        UltraScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraScrollBarLook1.TrackAppearance = Appearance11
        Me.Grid.DisplayLayout.ScrollBarLook = UltraScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(95, 75)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(527, 432)
        Me.Grid.TabIndex = 30
        '
        'BsImpresorasPorSalones
        '
        Me.BsImpresorasPorSalones.DataMember = "ImpresorasPorSalones"
        Me.BsImpresorasPorSalones.DataSource = Me.DsImpresorasPorSalones
        '
        'FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource
        '
        Me.FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource.DataMember = "FK_ImpresorasPorSalones_Lineas_ImpresorasPorSalones"
        Me.FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource.DataSource = Me.BsImpresorasPorSalones
        '
        'DsImpresorasPorSalones
        '
        Me.DsImpresorasPorSalones.DataSetName = "DsImpresorasPorSalones"
        Me.DsImpresorasPorSalones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresorasPorSalones, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1000, 49)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 32
        Me.Codigo.Value = Nothing
        '
        'LblAviso
        '
        Me.LblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblAviso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAviso.Location = New System.Drawing.Point(95, 525)
        Me.LblAviso.Name = "LblAviso"
        Me.LblAviso.Size = New System.Drawing.Size(527, 53)
        Me.LblAviso.TabIndex = 80
        Me.LblAviso.Text = "Configure el código de salón 99 para las comandas de servicio a domicilio y el có" &
    "digo de salón 0 para las comandas de barra."
        Me.LblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormImpresorasPorSalones
        '
        Me.ClientSize = New System.Drawing.Size(716, 600)
        Me.Name = "FormImpresorasPorSalones"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImpresorasPorSalones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents BsImpresorasPorSalones As BindingSource
    Friend WithEvents DsImpresorasPorSalones As CapaDatosCocina.DsImpresorasPorSalones
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblAviso As Label
    Friend WithEvents FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource As BindingSource
End Class
