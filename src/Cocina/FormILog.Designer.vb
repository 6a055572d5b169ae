<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormILog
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
        Dim Codigo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim TipoConexion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoConexion")
        Dim Direccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Puerto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puerto")
        Dim Activa As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activa")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SalirBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.DsConfigCocina = New CapaDatosCocina.DsConfigCocina()
        Me.ConexionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConexionesTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DsConfigCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConexionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConexionesTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SalirBotonNaranja)
        Me.PanelPie.Location = New System.Drawing.Point(0, 398)
        Me.PanelPie.Size = New System.Drawing.Size(470, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ConexionesTellaNoGrid)
        Me.PanelPpal.Controls.Add(Me.ListBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(470, 467)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConexionesTellaNoGrid, 0)
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(12, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(432, 112)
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
        Me.SalirBotonNaranja.Location = New System.Drawing.Point(173, 11)
        Me.SalirBotonNaranja.Name = "SalirBotonNaranja"
        Me.SalirBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.SalirBotonNaranja.TabIndex = 0
        Me.SalirBotonNaranja.Text = "Salir"
        Me.SalirBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DsConfigCocina
        '
        Me.DsConfigCocina.DataSetName = "DsConfigCocina"
        Me.DsConfigCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConexionesBindingSource
        '
        Me.ConexionesBindingSource.DataMember = "Conexiones"
        Me.ConexionesBindingSource.DataSource = Me.DsConfigCocina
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
        Codigo.Header.VisiblePosition = 0
        Codigo.Hidden = True
        TipoConexion.Header.VisiblePosition = 1
        TipoConexion.Hidden = True
        Direccion.Header.Caption = "Dirección"
        Direccion.Header.VisiblePosition = 3
        Direccion.Hidden = True
        Direccion.Width = 168
        Descripcion.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Descripcion.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Descripcion.Header.Caption = "Descripción"
        Descripcion.Header.VisiblePosition = 5
        Puerto.Header.VisiblePosition = 4
        Puerto.Hidden = True
        Activa.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {Codigo, TipoConexion, Direccion, Descripcion, Puerto, Activa})
        Me.ConexionesTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.False
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance3
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance4.BackColor = System.Drawing.Color.SlateGray
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance4
        Me.ConexionesTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConexionesTellaNoGrid.Location = New System.Drawing.Point(13, 149)
        Me.ConexionesTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ConexionesTellaNoGrid.Name = "ConexionesTellaNoGrid"
        Me.ConexionesTellaNoGrid.Size = New System.Drawing.Size(432, 220)
        Me.ConexionesTellaNoGrid.TabIndex = 3
        '
        'FormILog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 467)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "FormILog"
        Me.Text = "Mensajes en avisos a TPV"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DsConfigCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConexionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConexionesTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents SalirBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents DsConfigCocina As CapaDatosCocina.DsConfigCocina
    Friend WithEvents ConexionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConexionesTellaNoGrid As CapaUtil.TellaNoGrid
End Class
