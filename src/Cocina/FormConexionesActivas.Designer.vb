<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConexionesActivas
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Conexiones", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoConexion", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puerto")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activa")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Probada", 0)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SalirBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.ConexionesTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.ConexionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigCocina = New CapaDatosCocina.DsConfigCocina()
        Me.ProbarBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BorrarLogBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ConexionesTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConexionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SalirBotonNaranja)
        Me.PanelPie.Location = New System.Drawing.Point(0, 412)
        Me.PanelPie.Size = New System.Drawing.Size(780, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(780, 481)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(6, 277)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(704, 112)
        Me.ListBox1.TabIndex = 1
        '
        'SalirBotonNaranja
        '
        Me.SalirBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.SalirBotonNaranja.ConHover = True
        Me.SalirBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SalirBotonNaranja.Image = Nothing
        Me.SalirBotonNaranja.Location = New System.Drawing.Point(640, 11)
        Me.SalirBotonNaranja.Name = "SalirBotonNaranja"
        Me.SalirBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.SalirBotonNaranja.TabIndex = 0
        Me.SalirBotonNaranja.Text = "Salir"
        Me.SalirBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConexionesTellaNoGrid
        '
        Me.ConexionesTellaNoGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ConexionesTellaNoGrid.ArribaAbajo = False
        Me.ConexionesTellaNoGrid.AsignarLayoutEdicion = True
        Me.ConexionesTellaNoGrid.AsignarLayoutLectura = True
        Me.ConexionesTellaNoGrid.BloquearEdicion = False
        Me.ConexionesTellaNoGrid.DataSource = Me.ConexionesBindingSource
        Me.ConexionesTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 167
        UltraGridColumn1.Header.VisiblePosition = 4
        UltraGridColumn1.Hidden = True
        UltraGridColumn5.AutoEdit = False
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 405
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.AutoEdit = False
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn4.DataType = GetType(Boolean)
        UltraGridColumn4.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn2, UltraGridColumn1, UltraGridColumn5, UltraGridColumn7, UltraGridColumn3, UltraGridColumn4})
        Me.ConexionesTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ConexionesTellaNoGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ConexionesTellaNoGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance1.BackColor = System.Drawing.Color.Blue
        Appearance1.ForeColor = System.Drawing.Color.White
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance1
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.ConexionesTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConexionesTellaNoGrid.Location = New System.Drawing.Point(6, 10)
        Me.ConexionesTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ConexionesTellaNoGrid.Name = "ConexionesTellaNoGrid"
        Me.ConexionesTellaNoGrid.Size = New System.Drawing.Size(745, 204)
        Me.ConexionesTellaNoGrid.TabIndex = 3
        '
        'ConexionesBindingSource
        '
        Me.ConexionesBindingSource.DataMember = "Conexiones"
        Me.ConexionesBindingSource.DataSource = Me.DsConfigCocina
        '
        'DsConfigCocina
        '
        Me.DsConfigCocina.DataSetName = "DsConfigCocina"
        Me.DsConfigCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProbarBotonNaranja
        '
        Me.ProbarBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.ProbarBotonNaranja.ConHover = True
        Me.ProbarBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ProbarBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ProbarBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProbarBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ProbarBotonNaranja.Image = Nothing
        Me.ProbarBotonNaranja.Location = New System.Drawing.Point(286, 221)
        Me.ProbarBotonNaranja.Name = "ProbarBotonNaranja"
        Me.ProbarBotonNaranja.Size = New System.Drawing.Size(185, 45)
        Me.ProbarBotonNaranja.TabIndex = 1
        Me.ProbarBotonNaranja.Text = "Probar Conexión"
        Me.ProbarBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.BorrarLogBotonNaranja)
        Me.Panel1.Controls.Add(Me.ProbarBotonNaranja)
        Me.Panel1.Controls.Add(Me.ConexionesTellaNoGrid)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(756, 392)
        Me.Panel1.TabIndex = 4
        '
        'BorrarLogBotonNaranja
        '
        Me.BorrarLogBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.BorrarLogBotonNaranja.ConHover = True
        Me.BorrarLogBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BorrarLogBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.BorrarLogBotonNaranja.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarLogBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.BorrarLogBotonNaranja.Image = Nothing
        Me.BorrarLogBotonNaranja.Location = New System.Drawing.Point(711, 308)
        Me.BorrarLogBotonNaranja.Name = "BorrarLogBotonNaranja"
        Me.BorrarLogBotonNaranja.Size = New System.Drawing.Size(40, 39)
        Me.BorrarLogBotonNaranja.TabIndex = 4
        Me.BorrarLogBotonNaranja.Text = Nothing
        Me.BorrarLogBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormConexionesActivas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 481)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "FormConexionesActivas"
        Me.Text = "Conexiones"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ConexionesTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConexionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigCocina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents SalirBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents DsConfigCocina As CapaDatosCocina.DsConfigCocina
    Friend WithEvents ConexionesBindingSource As BindingSource
    Friend WithEvents ConexionesTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ProbarBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents BorrarLogBotonNaranja As CapaRecursos.BotonNaranja
End Class
