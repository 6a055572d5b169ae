<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseDeliveryNoteDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZfiltroGridFechaSinHoras1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZfiltroGridFechaSinHoras2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonBuscador()
        Me.SerieValueLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ProcessLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Serie = New CapaUtil.TellaNoLabelAsociado()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 200)
        Me.PanelPie.Size = New System.Drawing.Size(636, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(636, 269)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'BuscarSerie
        '
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Cfg01_ControlEnlace = Nothing
        Me.BuscarSerie.Cfg02_TablaSQL = Nothing
        Me.BuscarSerie.Cfg03_ColumnasSQL = "*"
        Me.BuscarSerie.Cfg04_WhereSQL = ""
        Me.BuscarSerie.Cfg05_OrderBySQL = ""
        Me.BuscarSerie.Cfg06_Enlazado_A_Clave = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BuscarSerie.Location = New System.Drawing.Point(239, 29)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(30, 22)
        Me.BuscarSerie.TabIndex = 424
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'SerieValueLabel
        '
        Me.SerieValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieValueLabel.Cfg01_ControlEnlace = Nothing
        Me.SerieValueLabel.cfg02_TablaLectura = Nothing
        Me.SerieValueLabel.cfg03_ColumnaLectura = Nothing
        Me.SerieValueLabel.cfg04_ColumnaMostrar = Nothing
        Me.SerieValueLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SerieValueLabel.Location = New System.Drawing.Point(272, 29)
        Me.SerieValueLabel.Name = "LblSerie"
        Me.SerieValueLabel.Size = New System.Drawing.Size(332, 20)
        Me.SerieValueLabel.TabIndex = 421
        Me.SerieValueLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(20, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha Inicial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(19, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Serie"
        '
        'StartDateEditor
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance18
        Me.StartDateEditor.DataFilter = ZfiltroGridFechaSinHoras1
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartDateEditor.Location = New System.Drawing.Point(120, 68)
        Me.StartDateEditor.Name = "FechaInicial"
        Me.StartDateEditor.Size = New System.Drawing.Size(107, 22)
        Me.StartDateEditor.TabIndex = 2
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance15
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(32, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance15
        Me.CancelButton.Size = New System.Drawing.Size(154, 42)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance10
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.OK
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(459, 12)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance10
        Me.AcceptButton.Size = New System.Drawing.Size(154, 42)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ProcessLabel)
        Me.Panel1.Controls.Add(Me.Serie)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.StartDateEditor)
        Me.Panel1.Controls.Add(Me.BuscarSerie)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.SerieValueLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 190)
        Me.Panel1.TabIndex = 96
        '
        'ProcessLabel
        '
        Me.ProcessLabel.BackColor = System.Drawing.Color.White
        Me.ProcessLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessLabel.Cfg01_ControlEnlace = Nothing
        Me.ProcessLabel.cfg02_TablaLectura = Nothing
        Me.ProcessLabel.cfg03_ColumnaLectura = Nothing
        Me.ProcessLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProcessLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ProcessLabel.Location = New System.Drawing.Point(22, 133)
        Me.ProcessLabel.Name = "LabelProceso"
        Me.ProcessLabel.Size = New System.Drawing.Size(582, 20)
        Me.ProcessLabel.TabIndex = 428
        Me.ProcessLabel.UseMnemonic = False
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.Cfg01_ControlEnlace = Nothing
        Me.Serie.cfg02_TablaLectura = Nothing
        Me.Serie.cfg03_ColumnaLectura = Nothing
        Me.Serie.cfg04_ColumnaMostrar = Nothing
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Serie.Location = New System.Drawing.Point(120, 29)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(113, 20)
        Me.Serie.TabIndex = 427
        Me.Serie.UseMnemonic = False
        '
        'EndDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance7
        Me.EndDateEditor.DataFilter = ZfiltroGridFechaSinHoras2
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndDateEditor.Location = New System.Drawing.Point(436, 68)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(107, 22)
        Me.EndDateEditor.TabIndex = 425
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(325, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 426
        Me.Label1.Text = "Fecha Final"
        '
        'PurchaseDeliveryNoteDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 269)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormAlbaranesCompraPedirDatos"
        Me.Text = "BORRADOR ALBARANES DE COMPRA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieValueLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ProcessLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Serie As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label1 As Label
End Class
