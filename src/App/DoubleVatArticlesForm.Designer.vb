<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DoubleVatArticlesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ArrowDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArrowUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticlesDataSet = New CapaDatosProcesos.DsCoDesc()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 479)
        Me.PanelPie.Size = New System.Drawing.Size(719, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Size = New System.Drawing.Size(719, 548)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ArrowDownButton)
        Me.Panel2.Controls.Add(Me.ArrowUpButton)
        Me.Panel2.Location = New System.Drawing.Point(646, 9)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(55, 322)
        Me.Panel2.TabIndex = 48
        '
        'FlechaArt2
        '
        Me.ArrowDownButton.Appearance = Appearance29
        Me.ArrowDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ArrowDownButton.ConHover = True
        Me.ArrowDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArrowDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ArrowDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaNaranjaAbajo
        Me.ArrowDownButton.Image = Nothing
        Me.ArrowDownButton.Location = New System.Drawing.Point(4, 271)
        Me.ArrowDownButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ArrowDownButton.Name = "FlechaArt2"
        Me.ArrowDownButton.PressedAppearance = Appearance29
        Me.ArrowDownButton.Size = New System.Drawing.Size(45, 45)
        Me.ArrowDownButton.TabIndex = 66
        Me.ArrowDownButton.Text = Nothing
        Me.ArrowDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArrowDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'FlechaArt1
        '
        Me.ArrowUpButton.Appearance = Appearance33
        Me.ArrowUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ArrowUpButton.ConHover = True
        Me.ArrowUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArrowUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ArrowUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaNaranjaArriba
        Me.ArrowUpButton.Image = Nothing
        Me.ArrowUpButton.Location = New System.Drawing.Point(4, 4)
        Me.ArrowUpButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ArrowUpButton.Name = "FlechaArt1"
        Me.ArrowUpButton.PressedAppearance = Appearance33
        Me.ArrowUpButton.Size = New System.Drawing.Size(45, 45)
        Me.ArrowUpButton.TabIndex = 65
        Me.ArrowUpButton.Text = Nothing
        Me.ArrowUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArrowUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'AceptarButton
        '
        Me.AcceptButton.Appearance = Appearance34
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Check
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(546, 8)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AcceptButton.Name = "AceptarButton"
        Me.AcceptButton.PressedAppearance = Appearance34
        Me.AcceptButton.Size = New System.Drawing.Size(159, 51)
        Me.AcceptButton.TabIndex = 73
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelarButton
        '
        Me.CancelButton.Appearance = Appearance31
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(12, 8)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CancelButton.Name = "CancelarButton"
        Me.CancelButton.PressedAppearance = Appearance31
        Me.CancelButton.Size = New System.Drawing.Size(159, 51)
        Me.CancelButton.TabIndex = 72
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'GridArticulos
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = False
        Me.ArticlesGrid.AsignarLayoutLectura = True
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.ArticlesBindingSource
        Me.ArticlesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.ArticlesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BackColor2 = System.Drawing.Color.SlateGray
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.Black
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.ArticlesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Me.ArticlesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance2.BackColor = System.Drawing.Color.SlateGray
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.White
        Me.ArticlesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance2
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ArticlesGrid.Location = New System.Drawing.Point(8, 9)
        Me.ArticlesGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ArticlesGrid.Name = "GridArticulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(630, 322)
        Me.ArticlesGrid.TabIndex = 72
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(709, 118)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Se han encontrado artículos configurados con doble cambio de IVA . Verifique que " & _
    "los artículos son correctos."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ArticlesGrid)
        Me.Panel1.Location = New System.Drawing.Point(6, 135)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(709, 341)
        Me.Panel1.TabIndex = 74
        '
        'ArticlesBindingSource
        '
        Me.ArticlesBindingSource.DataMember = "DtCoDesc"
        Me.ArticlesBindingSource.DataSource = Me.ArticlesDataSet
        '
        'ArticlesDataSet
        '
        Me.ArticlesDataSet.DataSetName = "DsCoDesc"
        Me.ArticlesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormPlusProcesoIva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(719, 548)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1536, 1064)
        Me.Name = "FormPlusProcesoIva"
        Me.ShowInTaskbar = False
        Me.Text = "Artículos con doble cambio de IVA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ArrowDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArrowUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ArticlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticlesDataSet As CapaDatosProcesos.DsCoDesc
End Class
