<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualOffersForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha6 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha7 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTOfertasManuales", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaInicial")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaFinal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioAnterior")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoAnterior")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescOferta")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UseDefaultDatesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.WarnDifferentCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.OffersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OffersDataSet = New CapaDatosProcesos.DsOfertasManuales()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Grid)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1008, 499)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ClearScreenButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.UpdateButton)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Location = New System.Drawing.Point(470, 386)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(531, 106)
        Me.Panel1.TabIndex = 72
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance1
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(243, 30)
        Me.ClearScreenButton.Name = "btn_borrar_pantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance1
        Me.ClearScreenButton.Size = New System.Drawing.Size(120, 45)
        Me.ClearScreenButton.TabIndex = 28
        Me.ClearScreenButton.Text = "BORRAR PANTALLA"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(13, 30)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(109, 45)
        Me.ExitButton.TabIndex = 27
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'UpdateButton
        '
        Me.UpdateButton.Appearance = Appearance3
        Me.UpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateButton.ConHover = True
        Me.UpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.UpdateButton.Image = Nothing
        Me.UpdateButton.Location = New System.Drawing.Point(369, 30)
        Me.UpdateButton.Name = "btn_actualizar"
        Me.UpdateButton.PressedAppearance = Appearance3
        Me.UpdateButton.Size = New System.Drawing.Size(147, 45)
        Me.UpdateButton.TabIndex = 26
        Me.UpdateButton.Text = "ACTUALIZAR"
        Me.UpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(128, 30)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(109, 45)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.EndDateEditor)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.StartDateEditor)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.UseDefaultDatesCheck)
        Me.Panel2.Controls.Add(Me.WarnDifferentCheck)
        Me.Panel2.Location = New System.Drawing.Point(7, 385)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(457, 107)
        Me.Panel2.TabIndex = 73
        '
        'EndDateEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance5
        Me.EndDateEditor.DataFilter = FiltroGridFecha6
        Me.EndDateEditor.Location = New System.Drawing.Point(267, 76)
        Me.EndDateEditor.Name = "Fecha2"
        Me.EndDateEditor.Size = New System.Drawing.Size(91, 22)
        Me.EndDateEditor.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "F. Final"
        '
        'StartDateEditor
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance8
        Me.StartDateEditor.DataFilter = FiltroGridFecha7
        Me.StartDateEditor.Location = New System.Drawing.Point(85, 76)
        Me.StartDateEditor.Name = "Fecha1"
        Me.StartDateEditor.Size = New System.Drawing.Size(91, 22)
        Me.StartDateEditor.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "F. Inicial"
        '
        'UseDefaultDatesCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.UseDefaultDatesCheck.Appearance = Appearance6
        Me.UseDefaultDatesCheck.BackColor = System.Drawing.Color.Transparent
        Me.UseDefaultDatesCheck.BitAsociado = 0
        Me.UseDefaultDatesCheck.BloquearEdicion = False
        Me.UseDefaultDatesCheck.Location = New System.Drawing.Point(20, 38)
        Me.UseDefaultDatesCheck.Name = "chk2"
        Me.UseDefaultDatesCheck.Size = New System.Drawing.Size(338, 27)
        Me.UseDefaultDatesCheck.TabIndex = 1
        Me.UseDefaultDatesCheck.Text = "Poner por defecto estas fechas:"
        '
        'WarnDifferentCheck
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.WarnDifferentCheck.Appearance = Appearance9
        Me.WarnDifferentCheck.BackColor = System.Drawing.Color.Transparent
        Me.WarnDifferentCheck.BitAsociado = 0
        Me.WarnDifferentCheck.BloquearEdicion = False
        Me.WarnDifferentCheck.Location = New System.Drawing.Point(21, 7)
        Me.WarnDifferentCheck.Name = "chk1"
        Me.WarnDifferentCheck.Size = New System.Drawing.Size(399, 27)
        Me.WarnDifferentCheck.TabIndex = 0
        Me.WarnDifferentCheck.Text = "Avisar si las ofertas son diferentes del tipo Precio/Dto."
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.OffersBindingSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 94
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 292
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 84
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 69
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 85
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 63
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance19
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(7, 6)
        Me.Grid.Name = "UG"
        Me.Grid.Size = New System.Drawing.Size(994, 373)
        Me.Grid.TabIndex = 73
        '
        'OffersBindingSource
        '
        Me.OffersBindingSource.DataMember = "DTOfertasManuales"
        Me.OffersBindingSource.DataSource = Me.OffersDataSet
        '
        'OffersDataSet
        '
        Me.OffersDataSet.DataSetName = "DsOfertasManuales"
        Me.OffersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ManualOffersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 499)
        Me.Name = "FormModOfertasManuales"
        Me.Text = "INTRODUCCIÓN MANUAL DE OFERTAS DE PRECIO"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents OffersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OffersDataSet As CapaDatosProcesos.DsOfertasManuales
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WarnDifferentCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UseDefaultDatesCheck As CapaUtil.TellaNoEditorCheck

End Class
