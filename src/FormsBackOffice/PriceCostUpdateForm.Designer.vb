<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PriceCostUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Serie2Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Serie1Editor = New CapaUtil.TellaNoEditorTexto()
        Me.ToDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FromDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ToDateLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FromSerieLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FromSerieSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToSerieLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ToSerieSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Serie2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 208)
        Me.PanelPie.Size = New System.Drawing.Size(628, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.StatusLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(628, 277)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance1
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(457, 12)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(152, 43)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "ACTUALIZAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 12)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(152, 43)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(237, 12)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(152, 43)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'StatusLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance4
        Me.StatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StatusLabel.Location = New System.Drawing.Point(6, 168)
        Me.StatusLabel.Name = "lblEnvio"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(615, 35)
        Me.StatusLabel.TabIndex = 471
        Me.StatusLabel.Text = "ACTUALIZANDO PRECIOS DE COSTE . . ."
        Me.StatusLabel.Visible = False
        '
        'Serie2Editor
        '
        Me.Serie2Editor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Serie2Editor.Location = New System.Drawing.Point(201, 44)
        Me.Serie2Editor.Name = "UMSerie2"
        Me.Serie2Editor.Size = New System.Drawing.Size(72, 22)
        Me.Serie2Editor.TabIndex = 481
        '
        'Serie1Editor
        '
        Me.Serie1Editor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Serie1Editor.Location = New System.Drawing.Point(201, 13)
        Me.Serie1Editor.Name = "UMSerie1"
        Me.Serie1Editor.Size = New System.Drawing.Size(72, 22)
        Me.Serie1Editor.TabIndex = 480
        '
        'ToDateEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.ToDateEditor.Appearance = Appearance5
        Me.ToDateEditor.DataFilter = zFiltroGridFecha1
        Me.ToDateEditor.Location = New System.Drawing.Point(201, 111)
        Me.ToDateEditor.Name = "EFecha2"
        Me.ToDateEditor.Size = New System.Drawing.Size(106, 22)
        Me.ToDateEditor.TabIndex = 479
        '
        'FromDateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.FromDateEditor.Appearance = Appearance6
        Me.FromDateEditor.DataFilter = zFiltroGridFecha2
        Me.FromDateEditor.Location = New System.Drawing.Point(201, 81)
        Me.FromDateEditor.Name = "EFecha1"
        Me.FromDateEditor.Size = New System.Drawing.Size(106, 22)
        Me.FromDateEditor.TabIndex = 478
        '
        'ToDateLabel
        '
        Me.ToDateLabel.AutoSize = True
        Me.ToDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDateLabel.Location = New System.Drawing.Point(62, 115)
        Me.ToDateLabel.Name = "Label10"
        Me.ToDateLabel.Size = New System.Drawing.Size(99, 15)
        Me.ToDateLabel.TabIndex = 477
        Me.ToDateLabel.Text = "A Fecha Albarán"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(62, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 15)
        Me.Label11.TabIndex = 476
        Me.Label11.Text = "De Fecha Albarán"
        '
        'FromSerieLabel
        '
        Me.FromSerieLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FromSerieLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FromSerieLabel.Cfg01_ControlEnlace = Nothing
        Me.FromSerieLabel.cfg02_TablaLectura = Nothing
        Me.FromSerieLabel.cfg03_ColumnaLectura = Nothing
        Me.FromSerieLabel.cfg04_ColumnaMostrar = Nothing
        Me.FromSerieLabel.Location = New System.Drawing.Point(310, 13)
        Me.FromSerieLabel.Name = "CASerie1"
        Me.FromSerieLabel.Size = New System.Drawing.Size(243, 22)
        Me.FromSerieLabel.TabIndex = 442
        Me.FromSerieLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(63, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Serie"
        '
        'FromSerieSearchButton
        '
        Me.FromSerieSearchButton.CausesValidation = False
        Me.FromSerieSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FromSerieSearchButton.Cfg02_TablaSQL = Nothing
        Me.FromSerieSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FromSerieSearchButton.Cfg04_WhereSQL = ""
        Me.FromSerieSearchButton.Cfg05_OrderBySQL = ""
        Me.FromSerieSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FromSerieSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromSerieSearchButton.Location = New System.Drawing.Point(279, 13)
        Me.FromSerieSearchButton.Name = "SerieBuscar1"
        Me.FromSerieSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FromSerieSearchButton.TabIndex = 443
        Me.FromSerieSearchButton.TabStop = False
        Me.FromSerieSearchButton.Text = "..."
        Me.FromSerieSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FromSerieSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Serie"
        '
        'ToSerieLabel
        '
        Me.ToSerieLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToSerieLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToSerieLabel.Cfg01_ControlEnlace = Nothing
        Me.ToSerieLabel.cfg02_TablaLectura = Nothing
        Me.ToSerieLabel.cfg03_ColumnaLectura = Nothing
        Me.ToSerieLabel.cfg04_ColumnaMostrar = Nothing
        Me.ToSerieLabel.Location = New System.Drawing.Point(310, 44)
        Me.ToSerieLabel.Name = "CASerie2"
        Me.ToSerieLabel.Size = New System.Drawing.Size(243, 22)
        Me.ToSerieLabel.TabIndex = 446
        Me.ToSerieLabel.UseMnemonic = False
        '
        'ToSerieSearchButton
        '
        Me.ToSerieSearchButton.CausesValidation = False
        Me.ToSerieSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ToSerieSearchButton.Cfg02_TablaSQL = Nothing
        Me.ToSerieSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ToSerieSearchButton.Cfg04_WhereSQL = ""
        Me.ToSerieSearchButton.Cfg05_OrderBySQL = ""
        Me.ToSerieSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ToSerieSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToSerieSearchButton.Location = New System.Drawing.Point(279, 44)
        Me.ToSerieSearchButton.Name = "SerieBuscar2"
        Me.ToSerieSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ToSerieSearchButton.TabIndex = 447
        Me.ToSerieSearchButton.TabStop = False
        Me.ToSerieSearchButton.Text = "..."
        Me.ToSerieSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToSerieSearchButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Serie2Editor)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Serie1Editor)
        Me.Panel1.Controls.Add(Me.ToSerieSearchButton)
        Me.Panel1.Controls.Add(Me.ToDateEditor)
        Me.Panel1.Controls.Add(Me.ToSerieLabel)
        Me.Panel1.Controls.Add(Me.FromDateEditor)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ToDateLabel)
        Me.Panel1.Controls.Add(Me.FromSerieSearchButton)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.FromSerieLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(615, 156)
        Me.Panel1.TabIndex = 472
        '
        'PriceCostUpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 277)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormActualizacionPreciosAlbaC"
        Me.Text = "Actualización de Stock y Precios de Coste en Albaranes Ciegos"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Serie2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Serie2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Serie1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ToDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FromDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ToDateLabel As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents FromSerieLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As Label
    Friend WithEvents FromSerieSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As Label
    Friend WithEvents ToSerieLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ToSerieSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As Panel
End Class
