<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleAlternativeCodesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Keyboard = New CapaUtil.zTecladoTactil
        Me.DataPanel = New System.Windows.Forms.Panel
        Me.ArticleEditor = New CapaUtil.TellaNoEditorNumerico
        Me.UnitsEditor = New CapaUtil.TellaNoEditorNumerico
        Me.SearchArticleButton = New CapaUtil.TellaNoBotonClick
        Me.ArticleDescriptionLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.AlternativeCodeEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DataPanel.SuspendLayout()
        CType(Me.ArticleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlternativeCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 439)
        Me.PanelPie.Size = New System.Drawing.Size(752, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DataPanel)
        Me.PanelPpal.Controls.Add(Me.Keyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(752, 508)
        Me.PanelPpal.Controls.SetChildIndex(Me.Keyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DataPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Keyboard
        '
        Me.Keyboard.BackColor = System.Drawing.SystemColors.Control
        Me.Keyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Keyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keyboard.Location = New System.Drawing.Point(3, 163)
        Me.Keyboard.Name = "Teclado"
        Me.Keyboard.Size = New System.Drawing.Size(745, 272)
        Me.Keyboard.TabIndex = 21
        Me.Keyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.Keyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.Keyboard.zControlTexto = Nothing
        Me.Keyboard.zCursores = True
        Me.Keyboard.zEntradaTexto = False
        Me.Keyboard.zEnviarPulsacionToParentOwner = False
        Me.Keyboard.zPosicionFija = False
        Me.Keyboard.zTitulo = "Descripción Teclado"
        Me.Keyboard.zVisualizarTitulo = False
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPanel.Controls.Add(Me.ArticleEditor)
        Me.DataPanel.Controls.Add(Me.UnitsEditor)
        Me.DataPanel.Controls.Add(Me.SearchArticleButton)
        Me.DataPanel.Controls.Add(Me.ArticleDescriptionLabel)
        Me.DataPanel.Controls.Add(Me.Label4)
        Me.DataPanel.Controls.Add(Me.AlternativeCodeEditor)
        Me.DataPanel.Controls.Add(Me.Label3)
        Me.DataPanel.Controls.Add(Me.Label2)
        Me.DataPanel.Location = New System.Drawing.Point(3, 5)
        Me.DataPanel.Name = "Panel1"
        Me.DataPanel.Size = New System.Drawing.Size(745, 152)
        Me.DataPanel.TabIndex = 22
        '
        'ArticleEditor
        '
        Me.ArticleEditor.AutoSize = False
        Me.ArticleEditor.Location = New System.Drawing.Point(196, 23)
        Me.ArticleEditor.Name = "Articulo"
        Me.ArticleEditor.Size = New System.Drawing.Size(148, 22)
        Me.ArticleEditor.TabIndex = 56
        Me.ArticleEditor.Value = Nothing
        '
        'UnitsEditor
        '
        Me.UnitsEditor.AutoSize = False
        Me.UnitsEditor.Location = New System.Drawing.Point(583, 88)
        Me.UnitsEditor.Name = "Unidades"
        Me.UnitsEditor.Size = New System.Drawing.Size(107, 22)
        Me.UnitsEditor.TabIndex = 55
        Me.UnitsEditor.Value = Nothing
        '
        'SearchArticleButton
        '
        Me.SearchArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleButton.CausesValidation = False
        Me.SearchArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleButton.Location = New System.Drawing.Point(350, 23)
        Me.SearchArticleButton.Name = "BurcarArticulo"
        Me.SearchArticleButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchArticleButton.TabIndex = 53
        Me.SearchArticleButton.TabStop = False
        Me.SearchArticleButton.Text = ". . ."
        Me.SearchArticleButton.UseVisualStyleBackColor = False
        '
        'ArticleDescriptionLabel
        '
        Me.ArticleDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleDescriptionLabel.Location = New System.Drawing.Point(399, 23)
        Me.ArticleDescriptionLabel.Name = "DescArticulo"
        Me.ArticleDescriptionLabel.Size = New System.Drawing.Size(291, 22)
        Me.ArticleDescriptionLabel.TabIndex = 9
        Me.ArticleDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(451, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 22)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Unidades"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AlternativeCodeEditor
        '
        Me.AlternativeCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlternativeCodeEditor.Location = New System.Drawing.Point(196, 88)
        Me.AlternativeCodeEditor.MaxLength = 40
        Me.AlternativeCodeEditor.Name = "Alternativo"
        Me.AlternativeCodeEditor.Size = New System.Drawing.Size(228, 22)
        Me.AlternativeCodeEditor.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(53, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Código Alternativo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Artículo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(40, 16)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = appearance1
        Me.HelpButton.Size = New System.Drawing.Size(140, 35)
        Me.HelpButton.TabIndex = 52
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(304, 16)
        Me.CancelButton.Name = "FuncionCancelar"
        Me.CancelButton.PressedAppearance = appearance2
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(570, 16)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ArticleAlternativeCodesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 508)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvEntradaCodigosAlternativos"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA DE CÓDIGOS ALTERNATIVOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.ArticleEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlternativeCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Keyboard As CapaUtil.zTecladoTactil
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AlternativeCodeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SearchArticleButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UnitsEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
End Class
