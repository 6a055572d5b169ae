<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CopyRecipeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ArticleNameLabel = New System.Windows.Forms.Label()
        Me.ArticleSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LinkedArticleLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.UnitsEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.UnitsEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 127)
        Me.PanelPie.Size = New System.Drawing.Size(644, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(644, 196)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 15)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Cód. Artículo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Unidades"
        '
        'ArticleNameLabel
        '
        Me.ArticleNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ArticleNameLabel.Location = New System.Drawing.Point(153, 25)
        Me.ArticleNameLabel.Name = "lblArticulo"
        Me.ArticleNameLabel.Size = New System.Drawing.Size(143, 22)
        Me.ArticleNameLabel.TabIndex = 70
        Me.ArticleNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ArticleSearchButton
        '
        Me.ArticleSearchButton.CausesValidation = False
        Me.ArticleSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton.Location = New System.Drawing.Point(302, 25)
        Me.ArticleSearchButton.Name = "btnArticulo"
        Me.ArticleSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.ArticleSearchButton.TabIndex = 71
        Me.ArticleSearchButton.TabStop = False
        Me.ArticleSearchButton.Text = "..."
        Me.ArticleSearchButton.UseVisualStyleBackColor = True
        '
        'LinkedArticleLabel
        '
        Me.LinkedArticleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkedArticleLabel.Cfg01_ControlEnlace = Nothing
        Me.LinkedArticleLabel.cfg02_TablaLectura = Nothing
        Me.LinkedArticleLabel.cfg03_ColumnaLectura = Nothing
        Me.LinkedArticleLabel.cfg04_ColumnaMostrar = Nothing
        Me.LinkedArticleLabel.Location = New System.Drawing.Point(338, 25)
        Me.LinkedArticleLabel.Name = "CAArticulo"
        Me.LinkedArticleLabel.Size = New System.Drawing.Size(276, 22)
        Me.LinkedArticleLabel.TabIndex = 72
        Me.LinkedArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkedArticleLabel.UseMnemonic = False
        '
        'UnitsEditor
        '
        Me.UnitsEditor.Location = New System.Drawing.Point(153, 66)
        Me.UnitsEditor.Name = "txtUds"
        Me.UnitsEditor.Size = New System.Drawing.Size(112, 22)
        Me.UnitsEditor.TabIndex = 73
        Me.UnitsEditor.Value = Nothing
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(65, 13)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(149, 40)
        Me.CancelButton.TabIndex = 81
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(429, 13)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(149, 40)
        Me.AcceptButton.TabIndex = 82
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.UnitsEditor)
        Me.Panel1.Controls.Add(Me.ArticleNameLabel)
        Me.Panel1.Controls.Add(Me.LinkedArticleLabel)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(630, 113)
        Me.Panel1.TabIndex = 74
        '
        'CopyRecipeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 196)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCopiarEscandallos"
        Me.Text = "COPIA DE ESCANDALLOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.UnitsEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ArticleNameLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LinkedArticleLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents UnitsEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
