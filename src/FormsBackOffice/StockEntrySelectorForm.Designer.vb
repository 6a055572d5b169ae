<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockEntrySelectorForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ItemEndLink = New CapaUtil.TellaNoLabelAsociado
        Me.ItemStartLink = New CapaUtil.TellaNoLabelAsociado
        Me.SubfamilyEndLink = New CapaUtil.TellaNoLabelAsociado
        Me.SubfamilyStartLink = New CapaUtil.TellaNoLabelAsociado
        Me.FamilyEndLink = New CapaUtil.TellaNoLabelAsociado
        Me.ItemEndLookup = New CapaUtil.TellaNoBotonBuscador
        Me.ItemStartLookup = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyEndLookup = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyStartLookup = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyEndLookup = New CapaUtil.TellaNoBotonBuscador
        Me.ItemEndLabel = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ItemEndEditor = New CapaUtil.TellaNoEditorNumerico
        Me.ItemStartEditor = New CapaUtil.TellaNoEditorNumerico
        Me.SubfamilyEndEditor = New CapaUtil.TellaNoEditorNumerico
        Me.SubfamilyStartEditor = New CapaUtil.TellaNoEditorNumerico
        Me.FamilyEndEditor = New CapaUtil.TellaNoEditorNumerico
        Me.FamilyStartLink = New CapaUtil.TellaNoLabelAsociado
        Me.FamilyStartLookup = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyStartEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ItemEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 261)
        Me.PanelPie.Size = New System.Drawing.Size(679, 72)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(679, 333)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ItemEndLink
        '
        Me.ItemEndLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ItemEndLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemEndLink.Cfg01_ControlEnlace = Nothing
        Me.ItemEndLink.cfg02_TablaLectura = Nothing
        Me.ItemEndLink.cfg03_ColumnaLectura = Nothing
        Me.ItemEndLink.cfg04_ColumnaMostrar = Nothing
        Me.ItemEndLink.Location = New System.Drawing.Point(339, 207)
        Me.ItemEndLink.Name = "CAArtFin"
        Me.ItemEndLink.Size = New System.Drawing.Size(310, 20)
        Me.ItemEndLink.TabIndex = 414
        Me.ItemEndLink.UseMnemonic = False
        '
        'ItemStartLink
        '
        Me.ItemStartLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ItemStartLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemStartLink.Cfg01_ControlEnlace = Nothing
        Me.ItemStartLink.cfg02_TablaLectura = Nothing
        Me.ItemStartLink.cfg03_ColumnaLectura = Nothing
        Me.ItemStartLink.cfg04_ColumnaMostrar = Nothing
        Me.ItemStartLink.Location = New System.Drawing.Point(339, 168)
        Me.ItemStartLink.Name = "CAArtIni"
        Me.ItemStartLink.Size = New System.Drawing.Size(310, 20)
        Me.ItemStartLink.TabIndex = 413
        Me.ItemStartLink.UseMnemonic = False
        '
        'SubfamilyEndLink
        '
        Me.SubfamilyEndLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyEndLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyEndLink.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyEndLink.cfg02_TablaLectura = Nothing
        Me.SubfamilyEndLink.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyEndLink.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyEndLink.Location = New System.Drawing.Point(243, 130)
        Me.SubfamilyEndLink.Name = "CASubFin"
        Me.SubfamilyEndLink.Size = New System.Drawing.Size(406, 20)
        Me.SubfamilyEndLink.TabIndex = 412
        Me.SubfamilyEndLink.UseMnemonic = False
        '
        'SubfamilyStartLink
        '
        Me.SubfamilyStartLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyStartLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyStartLink.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyStartLink.cfg02_TablaLectura = Nothing
        Me.SubfamilyStartLink.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyStartLink.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyStartLink.Location = New System.Drawing.Point(243, 92)
        Me.SubfamilyStartLink.Name = "CASubIni"
        Me.SubfamilyStartLink.Size = New System.Drawing.Size(406, 20)
        Me.SubfamilyStartLink.TabIndex = 411
        Me.SubfamilyStartLink.UseMnemonic = False
        '
        'FamilyEndLink
        '
        Me.FamilyEndLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyEndLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyEndLink.Cfg01_ControlEnlace = Nothing
        Me.FamilyEndLink.cfg02_TablaLectura = Nothing
        Me.FamilyEndLink.cfg03_ColumnaLectura = Nothing
        Me.FamilyEndLink.cfg04_ColumnaMostrar = Nothing
        Me.FamilyEndLink.Location = New System.Drawing.Point(243, 53)
        Me.FamilyEndLink.Name = "CAFamFin"
        Me.FamilyEndLink.Size = New System.Drawing.Size(406, 20)
        Me.FamilyEndLink.TabIndex = 410
        Me.FamilyEndLink.UseMnemonic = False
        '
        'ItemEndLookup
        '
        Me.ItemEndLookup.CausesValidation = False
        Me.ItemEndLookup.Cfg01_ControlEnlace = Nothing
        Me.ItemEndLookup.Cfg02_TablaSQL = Nothing
        Me.ItemEndLookup.Cfg03_ColumnasSQL = "*"
        Me.ItemEndLookup.Cfg04_WhereSQL = ""
        Me.ItemEndLookup.Cfg05_OrderBySQL = ""
        Me.ItemEndLookup.Cfg06_Enlazado_A_Clave = False
        Me.ItemEndLookup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemEndLookup.Location = New System.Drawing.Point(301, 207)
        Me.ItemEndLookup.Name = "ArtFinBuscar"
        Me.ItemEndLookup.Size = New System.Drawing.Size(32, 20)
        Me.ItemEndLookup.TabIndex = 409
        Me.ItemEndLookup.TabStop = False
        Me.ItemEndLookup.Text = "..."
        Me.ItemEndLookup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ItemEndLookup.UseVisualStyleBackColor = True
        '
        'ItemStartLookup
        '
        Me.ItemStartLookup.CausesValidation = False
        Me.ItemStartLookup.Cfg01_ControlEnlace = Nothing
        Me.ItemStartLookup.Cfg02_TablaSQL = Nothing
        Me.ItemStartLookup.Cfg03_ColumnasSQL = "*"
        Me.ItemStartLookup.Cfg04_WhereSQL = ""
        Me.ItemStartLookup.Cfg05_OrderBySQL = ""
        Me.ItemStartLookup.Cfg06_Enlazado_A_Clave = False
        Me.ItemStartLookup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemStartLookup.Location = New System.Drawing.Point(301, 168)
        Me.ItemStartLookup.Name = "ArtIniBuscar"
        Me.ItemStartLookup.Size = New System.Drawing.Size(32, 20)
        Me.ItemStartLookup.TabIndex = 408
        Me.ItemStartLookup.TabStop = False
        Me.ItemStartLookup.Text = "..."
        Me.ItemStartLookup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ItemStartLookup.UseVisualStyleBackColor = True
        '
        'SubfamilyEndLookup
        '
        Me.SubfamilyEndLookup.CausesValidation = False
        Me.SubfamilyEndLookup.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyEndLookup.Cfg02_TablaSQL = Nothing
        Me.SubfamilyEndLookup.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyEndLookup.Cfg04_WhereSQL = ""
        Me.SubfamilyEndLookup.Cfg05_OrderBySQL = ""
        Me.SubfamilyEndLookup.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyEndLookup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyEndLookup.Location = New System.Drawing.Point(205, 130)
        Me.SubfamilyEndLookup.Name = "SubFinBuscar"
        Me.SubfamilyEndLookup.Size = New System.Drawing.Size(32, 20)
        Me.SubfamilyEndLookup.TabIndex = 407
        Me.SubfamilyEndLookup.TabStop = False
        Me.SubfamilyEndLookup.Text = "..."
        Me.SubfamilyEndLookup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyEndLookup.UseVisualStyleBackColor = True
        '
        'SubfamilyStartLookup
        '
        Me.SubfamilyStartLookup.CausesValidation = False
        Me.SubfamilyStartLookup.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyStartLookup.Cfg02_TablaSQL = Nothing
        Me.SubfamilyStartLookup.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyStartLookup.Cfg04_WhereSQL = ""
        Me.SubfamilyStartLookup.Cfg05_OrderBySQL = ""
        Me.SubfamilyStartLookup.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyStartLookup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyStartLookup.Location = New System.Drawing.Point(205, 92)
        Me.SubfamilyStartLookup.Name = "SubIniBuscar"
        Me.SubfamilyStartLookup.Size = New System.Drawing.Size(32, 20)
        Me.SubfamilyStartLookup.TabIndex = 406
        Me.SubfamilyStartLookup.TabStop = False
        Me.SubfamilyStartLookup.Text = "..."
        Me.SubfamilyStartLookup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyStartLookup.UseVisualStyleBackColor = True
        '
        'FamilyEndLookup
        '
        Me.FamilyEndLookup.CausesValidation = False
        Me.FamilyEndLookup.Cfg01_ControlEnlace = Nothing
        Me.FamilyEndLookup.Cfg02_TablaSQL = Nothing
        Me.FamilyEndLookup.Cfg03_ColumnasSQL = "*"
        Me.FamilyEndLookup.Cfg04_WhereSQL = ""
        Me.FamilyEndLookup.Cfg05_OrderBySQL = ""
        Me.FamilyEndLookup.Cfg06_Enlazado_A_Clave = False
        Me.FamilyEndLookup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyEndLookup.Location = New System.Drawing.Point(205, 53)
        Me.FamilyEndLookup.Name = "FamFinBuscar"
        Me.FamilyEndLookup.Size = New System.Drawing.Size(32, 20)
        Me.FamilyEndLookup.TabIndex = 405
        Me.FamilyEndLookup.TabStop = False
        Me.FamilyEndLookup.Text = "..."
        Me.FamilyEndLookup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilyEndLookup.UseVisualStyleBackColor = True
        '
        'ItemEndLabel
        '
        Me.ItemEndLabel.AutoSize = True
        Me.ItemEndLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemEndLabel.Location = New System.Drawing.Point(16, 210)
        Me.ItemEndLabel.Name = "Label6"
        Me.ItemEndLabel.Size = New System.Drawing.Size(80, 15)
        Me.ItemEndLabel.TabIndex = 404
        Me.ItemEndLabel.Text = "Artículo Final"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 15)
        Me.Label5.TabIndex = 403
        Me.Label5.Text = "Artículo Inicial"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 15)
        Me.Label4.TabIndex = 402
        Me.Label4.Text = "Subfamilia Final"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 401
        Me.Label3.Text = "Subfamilia Inicial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 15)
        Me.Label2.TabIndex = 400
        Me.Label2.Text = "Familia Final"
        '
        'ItemEndEditor
        '
        Me.ItemEndEditor.Location = New System.Drawing.Point(144, 207)
        Me.ItemEndEditor.Name = "ArtFin"
        Me.ItemEndEditor.Size = New System.Drawing.Size(151, 22)
        Me.ItemEndEditor.TabIndex = 399
        Me.ItemEndEditor.Value = Nothing
        '
        'ItemStartEditor
        '
        Me.ItemStartEditor.Location = New System.Drawing.Point(144, 168)
        Me.ItemStartEditor.Name = "ArtIni"
        Me.ItemStartEditor.Size = New System.Drawing.Size(151, 22)
        Me.ItemStartEditor.TabIndex = 398
        Me.ItemStartEditor.Value = Nothing
        '
        'SubfamilyEndEditor
        '
        Me.SubfamilyEndEditor.Location = New System.Drawing.Point(144, 130)
        Me.SubfamilyEndEditor.Name = "SubFin"
        Me.SubfamilyEndEditor.Size = New System.Drawing.Size(55, 22)
        Me.SubfamilyEndEditor.TabIndex = 397
        Me.SubfamilyEndEditor.Value = Nothing
        '
        'SubfamilyStartEditor
        '
        Me.SubfamilyStartEditor.Location = New System.Drawing.Point(144, 92)
        Me.SubfamilyStartEditor.Name = "SubIni"
        Me.SubfamilyStartEditor.Size = New System.Drawing.Size(55, 22)
        Me.SubfamilyStartEditor.TabIndex = 396
        Me.SubfamilyStartEditor.Value = Nothing
        '
        'FamilyEndEditor
        '
        Me.FamilyEndEditor.Location = New System.Drawing.Point(144, 53)
        Me.FamilyEndEditor.Name = "FamFin"
        Me.FamilyEndEditor.Size = New System.Drawing.Size(55, 22)
        Me.FamilyEndEditor.TabIndex = 395
        Me.FamilyEndEditor.Value = Nothing
        '
        'FamilyStartLink
        '
        Me.FamilyStartLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyStartLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyStartLink.Cfg01_ControlEnlace = Nothing
        Me.FamilyStartLink.cfg02_TablaLectura = Nothing
        Me.FamilyStartLink.cfg03_ColumnaLectura = Nothing
        Me.FamilyStartLink.cfg04_ColumnaMostrar = Nothing
        Me.FamilyStartLink.Location = New System.Drawing.Point(243, 13)
        Me.FamilyStartLink.Name = "CAFamIni"
        Me.FamilyStartLink.Size = New System.Drawing.Size(406, 20)
        Me.FamilyStartLink.TabIndex = 393
        Me.FamilyStartLink.UseMnemonic = False
        '
        'FamilyStartLookup
        '
        Me.FamilyStartLookup.CausesValidation = False
        Me.FamilyStartLookup.Cfg01_ControlEnlace = Nothing
        Me.FamilyStartLookup.Cfg02_TablaSQL = Nothing
        Me.FamilyStartLookup.Cfg03_ColumnasSQL = "*"
        Me.FamilyStartLookup.Cfg04_WhereSQL = ""
        Me.FamilyStartLookup.Cfg05_OrderBySQL = ""
        Me.FamilyStartLookup.Cfg06_Enlazado_A_Clave = False
        Me.FamilyStartLookup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyStartLookup.Location = New System.Drawing.Point(205, 13)
        Me.FamilyStartLookup.Name = "FamIniBuscar"
        Me.FamilyStartLookup.Size = New System.Drawing.Size(32, 20)
        Me.FamilyStartLookup.TabIndex = 394
        Me.FamilyStartLookup.TabStop = False
        Me.FamilyStartLookup.Text = "..."
        Me.FamilyStartLookup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilyStartLookup.UseVisualStyleBackColor = True
        '
        'FamilyStartEditor
        '
        Me.FamilyStartEditor.Location = New System.Drawing.Point(144, 13)
        Me.FamilyStartEditor.Name = "FamIni"
        Me.FamilyStartEditor.Size = New System.Drawing.Size(55, 22)
        Me.FamilyStartEditor.TabIndex = 1
        Me.FamilyStartEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Familia Inicial"
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(471, 14)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(188, 41)
        Me.AcceptButton.TabIndex = 1
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(18, 14)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(188, 42)
        Me.CancelButton.TabIndex = 0
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ItemEndLink)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ItemStartLink)
        Me.Panel1.Controls.Add(Me.FamilyStartEditor)
        Me.Panel1.Controls.Add(Me.SubfamilyEndLink)
        Me.Panel1.Controls.Add(Me.FamilyStartLookup)
        Me.Panel1.Controls.Add(Me.SubfamilyStartLink)
        Me.Panel1.Controls.Add(Me.FamilyStartLink)
        Me.Panel1.Controls.Add(Me.FamilyEndLink)
        Me.Panel1.Controls.Add(Me.FamilyEndEditor)
        Me.Panel1.Controls.Add(Me.ItemEndLookup)
        Me.Panel1.Controls.Add(Me.SubfamilyStartEditor)
        Me.Panel1.Controls.Add(Me.ItemStartLookup)
        Me.Panel1.Controls.Add(Me.SubfamilyEndEditor)
        Me.Panel1.Controls.Add(Me.SubfamilyEndLookup)
        Me.Panel1.Controls.Add(Me.ItemStartEditor)
        Me.Panel1.Controls.Add(Me.SubfamilyStartLookup)
        Me.Panel1.Controls.Add(Me.ItemEndEditor)
        Me.Panel1.Controls.Add(Me.FamilyEndLookup)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ItemEndLabel)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(7, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(664, 246)
        Me.Panel1.TabIndex = 1
        '
        'StockEntrySelectorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(679, 333)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormEntradaStockInicialSelector"
        Me.Text = ""
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ItemEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FamilyStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FamilyStartLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyStartLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ItemStartLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyEndLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyStartLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyEndLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ItemEndLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ItemStartLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyEndLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyStartLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyEndLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ItemEndLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ItemEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ItemStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilyEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ItemEndLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

#End Region

End Class
