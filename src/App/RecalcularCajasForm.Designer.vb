<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecalcularCajasForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.RecalcularButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CajaDateLabel = New System.Windows.Forms.Label()
        Me.ResultsGrid = New CapaUtil.TellaNoGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DocumentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BuscarDocumentosButton = New CapaRecursos.BotonNaranja()
        Me.ModifyLinesButton = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ModifyLinesButton)
        Me.PanelPie.Controls.Add(Me.BuscarDocumentosButton)
        Me.PanelPie.Controls.Add(Me.RecalcularButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 440)
        Me.PanelPie.Size = New System.Drawing.Size(618, 125)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(618, 565)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        '
        'RecalcularButton
        '
        Me.RecalcularButton.BackColor = System.Drawing.Color.Transparent
        Me.RecalcularButton.ConHover = True
        Me.RecalcularButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecalcularButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecalcularButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.RecalcularButton.Image = Nothing
        Me.RecalcularButton.Location = New System.Drawing.Point(414, 14)
        Me.RecalcularButton.Name = "btn_traspaso"
        Me.RecalcularButton.Size = New System.Drawing.Size(157, 39)
        Me.RecalcularButton.TabIndex = 14
        Me.RecalcularButton.Text = "Recalcular cajas"
        Me.RecalcularButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(26, 14)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.Size = New System.Drawing.Size(147, 39)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CajaDateLabel)
        Me.GroupBox1.Controls.Add(Me.ResultsGrid)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(27, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(564, 328)
        Me.GroupBox1.TabIndex = 69
        Me.GroupBox1.TabStop = False
        '
        'CajaDateLabel
        '
        Me.CajaDateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CajaDateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CajaDateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CajaDateLabel.Location = New System.Drawing.Point(20, 295)
        Me.CajaDateLabel.Name = "lblEmpresaActiva"
        Me.CajaDateLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CajaDateLabel.Size = New System.Drawing.Size(525, 26)
        Me.CajaDateLabel.TabIndex = 68
        Me.CajaDateLabel.Text = "Fecha Caja :"
        Me.CajaDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResultsGrid
        '
        Me.ResultsGrid.ArribaAbajo = False
        Me.ResultsGrid.AsignarLayoutEdicion = True
        Me.ResultsGrid.AsignarLayoutLectura = False
        Me.ResultsGrid.BloquearEdicion = False
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultsGrid.DisplayLayout.Appearance = Appearance68
        Me.ResultsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ResultsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance69.ForeColor = System.Drawing.Color.Black
        Me.ResultsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance69
        Appearance70.BackColor = System.Drawing.Color.White
        Appearance70.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ResultsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance70
        Appearance71.BackColor = System.Drawing.Color.White
        Appearance71.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance71.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ResultsGrid.DisplayLayout.Override.HeaderAppearance = Appearance71
        Me.ResultsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ResultsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance19
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultsGrid.DisplayLayout.Override.RowAppearance = Appearance1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        UltraScrollBarLook1.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        UltraScrollBarLook1.ThumbAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraScrollBarLook1.TrackAppearance = Appearance17
        Me.ResultsGrid.DisplayLayout.ScrollBarLook = UltraScrollBarLook1
        Me.ResultsGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.Location = New System.Drawing.Point(17, 24)
        Me.ResultsGrid.Name = "UG"
        Me.ResultsGrid.Size = New System.Drawing.Size(528, 258)
        Me.ResultsGrid.TabIndex = 67
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(24, 360)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(567, 46)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "ANTES DE EJECUTAR EL PROCESO RECUERDE CERRAR TODAS LAS CAJAS DE TODOS LOS TERMINAL" &
    "ES."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DocumentBindingSource
        '
        Me.DocumentBindingSource.DataSource = GetType(CapaDatos.DsActivarComentarios)
        Me.DocumentBindingSource.Position = 0
        '
        'BuscarDocumentosButton
        '
        Me.BuscarDocumentosButton.BackColor = System.Drawing.Color.Transparent
        Me.BuscarDocumentosButton.ConHover = True
        Me.BuscarDocumentosButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BuscarDocumentosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarDocumentosButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.BuscarDocumentosButton.Image = Nothing
        Me.BuscarDocumentosButton.Location = New System.Drawing.Point(201, 14)
        Me.BuscarDocumentosButton.Name = "BuscarDocumentos"
        Me.BuscarDocumentosButton.Size = New System.Drawing.Size(189, 98)
        Me.BuscarDocumentosButton.TabIndex = 15
        Me.BuscarDocumentosButton.Text = "BUSCAR DOCUMENTOS con el TPV de pago diferente al terminal del documento. (Se pon" &
    "e resultado en el grid)"
        Me.BuscarDocumentosButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModifyLinesButton
        '
        Me.ModifyLinesButton.BackColor = System.Drawing.Color.Transparent
        Me.ModifyLinesButton.ConHover = True
        Me.ModifyLinesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ModifyLinesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyLinesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.ModifyLinesButton.Image = Nothing
        Me.ModifyLinesButton.Location = New System.Drawing.Point(414, 59)
        Me.ModifyLinesButton.Name = "ModifLineasrecalculo"
        Me.ModifyLinesButton.Size = New System.Drawing.Size(157, 53)
        Me.ModifyLinesButton.TabIndex = 16
        Me.ModifyLinesButton.Text = "Modificar Líneas de Pagos y Recalcular Caja"
        Me.ModifyLinesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormRecalcularCajas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 565)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormRecalcularCajas"
        Me.ShowInTaskbar = False
        Me.Text = "RECALCULAR CAJAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RecalcularButton As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CajaDateLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As Label
    Friend WithEvents DocumentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BuscarDocumentosButton As CapaRecursos.BotonNaranja
    Friend WithEvents ModifyLinesButton As CapaRecursos.BotonNaranja
End Class
