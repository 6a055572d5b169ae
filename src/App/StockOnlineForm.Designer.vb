<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StockOnlineForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StockOnline", -1)
      Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
      Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
      Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock")
      Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
      Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
      Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
      Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
      Me.ArticleGrid = New CapaUtil.TellaNoGrid()
      Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
      Me.DsConsultaStockOnline = New CapaDatos_Comunicaciones.DsConsultaStockOnline()
      Me.SearchGroup = New System.Windows.Forms.GroupBox()
      Me.CodeTextBox = New CapaUtil.TellaNoEditorTexto()
      Me.CheckStockButton = New CapaUtil.TellaNoBotonClick()
      Me.SearchButton = New CapaUtil.TellaNoBotonClick()
      Me.Label4 = New System.Windows.Forms.Label()
      Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
      Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
      Me.Panel1 = New System.Windows.Forms.Panel()
      Me.PanelPie.SuspendLayout()
      Me.PanelPpal.SuspendLayout()
      CType(Me.ArticleGrid, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.DsConsultaStockOnline, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SearchGroup.SuspendLayout()
      CType(Me.CodeTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.Panel1.SuspendLayout()
      Me.SuspendLayout()
      '
      'PanelPie
      '
      Me.PanelPie.Controls.Add(Me.ExitButton)
      Me.PanelPie.Controls.Add(Me.HelpButton)
      Me.PanelPie.Location = New System.Drawing.Point(0, 556)
      Me.PanelPie.Size = New System.Drawing.Size(718, 69)
      '
      'PanelPpal
      '
      Me.PanelPpal.Controls.Add(Me.Panel1)
      Me.PanelPpal.Size = New System.Drawing.Size(718, 625)
      Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
      Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
      '
      'ug_articulos
      '
      Me.ArticleGrid.ArribaAbajo = False
      Me.ArticleGrid.AsignarLayoutEdicion = False
      Me.ArticleGrid.AsignarLayoutLectura = True
      Me.ArticleGrid.BloquearEdicion = False
      Me.ArticleGrid.DataSource = Me.StockBindingSource
      UltraGridColumn1.Header.VisiblePosition = 0
      UltraGridColumn1.Width = 129
      UltraGridColumn2.Header.VisiblePosition = 1
      UltraGridColumn2.Width = 101
      UltraGridColumn3.Header.VisiblePosition = 2
      UltraGridColumn3.Width = 134
      UltraGridColumn4.Header.VisiblePosition = 3
      UltraGridColumn4.Width = 102
      UltraGridColumn5.Header.VisiblePosition = 4
      UltraGridColumn5.Width = 104
      UltraGridColumn6.Header.VisiblePosition = 5
      UltraGridColumn6.Width = 100
      UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
      Me.ArticleGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
      Me.ArticleGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
      Appearance18.BackColor = System.Drawing.Color.Lavender
      Appearance18.BackColor2 = System.Drawing.Color.SlateGray
      Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
      Appearance18.FontData.BoldAsString = "True"
      Appearance18.FontData.Name = "Arial"
      Appearance18.FontData.SizeInPoints = 9.0!
      Appearance18.ForeColor = System.Drawing.Color.Black
      Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
      Me.ArticleGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
      Me.ArticleGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
      Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
      Me.ArticleGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
      Appearance4.BackColor = System.Drawing.Color.Lavender
      Appearance4.ForeColor = System.Drawing.Color.Black
      Me.ArticleGrid.DisplayLayout.Override.RowAppearance = Appearance4
      Appearance5.BackColor = System.Drawing.Color.Lavender
      Me.ArticleGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance5
      Me.ArticleGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
      Appearance7.BackColor = System.Drawing.Color.SlateGray
      Appearance7.FontData.BoldAsString = "True"
      Appearance7.FontData.Name = "Arial"
      Appearance7.FontData.SizeInPoints = 9.0!
      Appearance7.ForeColor = System.Drawing.Color.White
      Me.ArticleGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance7
      Me.ArticleGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ArticleGrid.Location = New System.Drawing.Point(8, 88)
      Me.ArticleGrid.Name = "ug_articulos"
      Me.ArticleGrid.Size = New System.Drawing.Size(691, 451)
      Me.ArticleGrid.TabIndex = 0
      '
      'StockBindingSource
      '
      Me.StockBindingSource.DataMember = "StockOnline"
      Me.StockBindingSource.DataSource = Me.DsConsultaStockOnline
      '
      'DsConsultaStockOnline
      '
      Me.DsConsultaStockOnline.DataSetName = "DsConsultaStockOnline"
      Me.DsConsultaStockOnline.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
      '
      'gp_seleccion
      '
      Me.SearchGroup.BackColor = System.Drawing.Color.Transparent
      Me.SearchGroup.Controls.Add(Me.CodeTextBox)
      Me.SearchGroup.Controls.Add(Me.CheckStockButton)
      Me.SearchGroup.Controls.Add(Me.SearchButton)
      Me.SearchGroup.Controls.Add(Me.Label4)
      Me.SearchGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
      Me.SearchGroup.Location = New System.Drawing.Point(8, 8)
      Me.SearchGroup.Name = "gp_seleccion"
      Me.SearchGroup.Size = New System.Drawing.Size(691, 72)
      Me.SearchGroup.TabIndex = 1
      Me.SearchGroup.TabStop = False
      Me.SearchGroup.Text = "Parámetros de Selección"
      '
      'txt_codigo
      '
      Appearance11.BackColor = System.Drawing.Color.White
      Appearance11.BackColorDisabled = System.Drawing.Color.White
      Appearance11.TextHAlign = Infragistics.Win.HAlign.Right
      Me.CodeTextBox.Appearance = Appearance11
      Me.CodeTextBox.Location = New System.Drawing.Point(114, 28)
      Me.CodeTextBox.MaxLength = 13
      Me.CodeTextBox.Name = "txt_codigo"
      Me.CodeTextBox.Size = New System.Drawing.Size(369, 22)
      Me.CodeTextBox.TabIndex = 65
      '
      'btn_comprobar_stock
      '
      Me.CheckStockButton.BackColor = System.Drawing.Color.Transparent
      Me.CheckStockButton.CausesValidation = False
      Me.CheckStockButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.CheckStockButton.Location = New System.Drawing.Point(537, 17)
      Me.CheckStockButton.Name = "btn_comprobar_stock"
      Me.CheckStockButton.Size = New System.Drawing.Size(148, 47)
      Me.CheckStockButton.TabIndex = 26
      Me.CheckStockButton.TabStop = False
      Me.CheckStockButton.Text = "COMPROBAR STOCK"
      Me.CheckStockButton.UseVisualStyleBackColor = True
      '
      'btn_buscar
      '
      Me.SearchButton.BackColor = System.Drawing.Color.Transparent
      Me.SearchButton.CausesValidation = False
      Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.SearchButton.Location = New System.Drawing.Point(489, 28)
      Me.SearchButton.Name = "btn_buscar"
      Me.SearchButton.Size = New System.Drawing.Size(42, 22)
      Me.SearchButton.TabIndex = 2
      Me.SearchButton.TabStop = False
      Me.SearchButton.Tag = "1"
      Me.SearchButton.Text = ". . ."
      Me.SearchButton.UseVisualStyleBackColor = True
      '
      'Label4
      '
      Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label4.Location = New System.Drawing.Point(14, 28)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(94, 22)
      Me.Label4.TabIndex = 64
      Me.Label4.Text = "Artículo"
      Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'btn_salir
      '
      Me.ExitButton.Appearance = Appearance1
      Me.ExitButton.BackColor = System.Drawing.Color.Transparent
      Me.ExitButton.ConHover = True
      Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
      Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
      Me.ExitButton.Image = Nothing
      Me.ExitButton.Location = New System.Drawing.Point(12, 16)
      Me.ExitButton.Name = "btn_salir"
      Me.ExitButton.PressedAppearance = Appearance1
      Me.ExitButton.Size = New System.Drawing.Size(121, 40)
      Me.ExitButton.TabIndex = 27
      Me.ExitButton.Text = "SALIR"
      Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
      '
      'btn_ayuda
      '
      Me.HelpButton.Appearance = Appearance8
      Me.HelpButton.BackColor = System.Drawing.Color.Transparent
      Me.HelpButton.ConHover = True
      Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
      Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
      Me.HelpButton.Image = Nothing
      Me.HelpButton.Location = New System.Drawing.Point(151, 16)
      Me.HelpButton.Name = "btn_ayuda"
      Me.HelpButton.PressedAppearance = Appearance8
      Me.HelpButton.Size = New System.Drawing.Size(121, 40)
      Me.HelpButton.TabIndex = 25
      Me.HelpButton.Text = "AYUDA"
      Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
      '
      'Panel1
      '
      Me.Panel1.BackColor = System.Drawing.Color.White
      Me.Panel1.Controls.Add(Me.ArticleGrid)
      Me.Panel1.Controls.Add(Me.SearchGroup)
      Me.Panel1.Location = New System.Drawing.Point(5, 4)
      Me.Panel1.Name = "Panel1"
      Me.Panel1.Size = New System.Drawing.Size(708, 546)
      Me.Panel1.TabIndex = 69
      '
      'FormConsultaStockOnline
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(718, 625)
      Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Margin = New System.Windows.Forms.Padding(4)
      Me.Name = "FormConsultaStockOnline"
      Me.Text = "CONSULTA DE STOCK EN OTROS LOCALES"
      Me.PanelPie.ResumeLayout(False)
      Me.PanelPpal.ResumeLayout(False)
      CType(Me.ArticleGrid, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.DsConsultaStockOnline, System.ComponentModel.ISupportInitialize).EndInit()
      Me.SearchGroup.ResumeLayout(False)
      Me.SearchGroup.PerformLayout()
      CType(Me.CodeTextBox, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel1.ResumeLayout(False)
      Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StockBindingSource As BindingSource
    Friend WithEvents DsConsultaStockOnline As CapaDatos_Comunicaciones.DsConsultaStockOnline
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SearchGroup As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CodeTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CheckStockButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonClick

End Class
