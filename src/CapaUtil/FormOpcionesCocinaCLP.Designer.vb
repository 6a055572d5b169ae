<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormOpcionesCocinaCLP
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NivelesImpresion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodNivel")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CocEspacioFinalDeDocumentoMMLabel = New System.Windows.Forms.Label()
        Me.ZClsImpresion_OpcionesCLPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetImprimirCabecera = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetordenComentSupl = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetRojoCambios = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetRojoAnulaciones = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ButtonAceptar = New CapaRecursos.BotonNaranja()
        Me.ButtonCancelar = New CapaRecursos.BotonNaranja()
        Me.ZDsConfiguracionDisenyo = New CapaUtil.zDsConfiguracionDisenyo()
        Me.NivelesImpresionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NivelesImpresionUltraGrid = New CapaUtil.TellaNoGrid()
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ZClsImpresion_OpcionesCLPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UltraOptionSetImprimirCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UltraOptionSetordenComentSupl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.UltraOptionSetRojoCambios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UltraOptionSetRojoAnulaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZDsConfiguracionDisenyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelesImpresionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelesImpresionUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonCancelar)
        Me.PanelPie.Controls.Add(Me.ButtonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 489)
        Me.PanelPie.Size = New System.Drawing.Size(457, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CocEspacioFinalDeDocumentoMMLabel)
        Me.PanelPpal.Controls.Add(Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico)
        Me.PanelPpal.Controls.Add(Me.NivelesImpresionUltraGrid)
        Me.PanelPpal.Controls.Add(Me.GroupBox5)
        Me.PanelPpal.Controls.Add(Me.GroupBox4)
        Me.PanelPpal.Controls.Add(Me.GroupBox3)
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Size = New System.Drawing.Size(457, 558)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.NivelesImpresionUltraGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CocEspacioFinalDeDocumentoMMLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'CocEspacioFinalDeDocumentoMMLabel
        '
        Me.CocEspacioFinalDeDocumentoMMLabel.AutoSize = True
        Me.CocEspacioFinalDeDocumentoMMLabel.Location = New System.Drawing.Point(7, 249)
        Me.CocEspacioFinalDeDocumentoMMLabel.Name = "CocEspacioFinalDeDocumentoMMLabel"
        Me.CocEspacioFinalDeDocumentoMMLabel.Size = New System.Drawing.Size(183, 15)
        Me.CocEspacioFinalDeDocumentoMMLabel.TabIndex = 11
        Me.CocEspacioFinalDeDocumentoMMLabel.Text = "Altura Pie de Documento (mm):"
        '
        'ZClsImpresion_OpcionesCLPBindingSource
        '
        Me.ZClsImpresion_OpcionesCLPBindingSource.AllowNew = False
        Me.ZClsImpresion_OpcionesCLPBindingSource.DataSource = GetType(zClsImpresion.OpcionesCLP)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.UltraOptionSetImprimirCabecera)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 14)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(195, 96)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Imprimir Cabecera"
        '
        'UltraOptionSetImprimirCabecera
        '
        Me.UltraOptionSetImprimirCabecera.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetImprimirCabecera.CheckedIndex = 0
        Me.UltraOptionSetImprimirCabecera.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "EfectuarCabecera", True))
        Me.UltraOptionSetImprimirCabecera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraOptionSetImprimirCabecera.ItemAppearance = Appearance1
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Por Comanda"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Por Nivel"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "Por Línea"
        Me.UltraOptionSetImprimirCabecera.Items.Add(ValueListItem1)
        Me.UltraOptionSetImprimirCabecera.Items.Add(ValueListItem2)
        Me.UltraOptionSetImprimirCabecera.Items.Add(ValueListItem3)
        Me.UltraOptionSetImprimirCabecera.ItemSpacingVertical = 5
        Me.UltraOptionSetImprimirCabecera.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetImprimirCabecera.Name = "UltraOptionSetImprimirCabecera"
        Me.UltraOptionSetImprimirCabecera.Size = New System.Drawing.Size(189, 76)
        Me.UltraOptionSetImprimirCabecera.TabIndex = 4
        Me.UltraOptionSetImprimirCabecera.Text = "Por Comanda"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.UltraOptionSetordenComentSupl)
        Me.GroupBox4.Location = New System.Drawing.Point(223, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(222, 73)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Orden Comentarios/Suplementos"
        '
        'UltraOptionSetordenComentSupl
        '
        Me.UltraOptionSetordenComentSupl.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetordenComentSupl.CheckedIndex = 0
        Me.UltraOptionSetordenComentSupl.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "CocOrdenPrimeroComentarios", True))
        Me.UltraOptionSetordenComentSupl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraOptionSetordenComentSupl.ItemAppearance = Appearance2
        ValueListItem4.DataValue = True
        ValueListItem4.DisplayText = "Imprimir Primero Comentarios"
        ValueListItem5.DataValue = False
        ValueListItem5.DisplayText = "Imprimir Primero Suplementos"
        Me.UltraOptionSetordenComentSupl.Items.Add(ValueListItem4)
        Me.UltraOptionSetordenComentSupl.Items.Add(ValueListItem5)
        Me.UltraOptionSetordenComentSupl.ItemSpacingVertical = 5
        Me.UltraOptionSetordenComentSupl.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetordenComentSupl.Name = "UltraOptionSetordenComentSupl"
        Me.UltraOptionSetordenComentSupl.Size = New System.Drawing.Size(216, 53)
        Me.UltraOptionSetordenComentSupl.TabIndex = 4
        Me.UltraOptionSetordenComentSupl.Text = "Imprimir Primero Comentarios"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.UltraOptionSetRojoCambios)
        Me.GroupBox3.Location = New System.Drawing.Point(223, 117)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(222, 123)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cambios"
        '
        'UltraOptionSetRojoCambios
        '
        Me.UltraOptionSetRojoCambios.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetRojoCambios.CheckedIndex = 0
        Me.UltraOptionSetRojoCambios.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "CocZonaColorRojoCambiosDis", True))
        Me.UltraOptionSetRojoCambios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraOptionSetRojoCambios.ItemAppearance = Appearance3
        ValueListItem6.DataValue = CType(0, Short)
        ValueListItem6.DisplayText = "Según Diseño"
        ValueListItem7.DataValue = CType(1, Short)
        ValueListItem7.DisplayText = "Cabecera Rojo"
        ValueListItem8.DataValue = CType(2, Short)
        ValueListItem8.DisplayText = "Líneas Rojo"
        ValueListItem9.DataValue = CType(3, Short)
        ValueListItem9.DisplayText = "Cabecera y Líneas Rojo"
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem6)
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem7)
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem8)
        Me.UltraOptionSetRojoCambios.Items.Add(ValueListItem9)
        Me.UltraOptionSetRojoCambios.ItemSpacingVertical = 5
        Me.UltraOptionSetRojoCambios.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetRojoCambios.Name = "UltraOptionSetRojoCambios"
        Me.UltraOptionSetRojoCambios.Size = New System.Drawing.Size(216, 103)
        Me.UltraOptionSetRojoCambios.TabIndex = 4
        Me.UltraOptionSetRojoCambios.Text = "Según Diseño"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UltraOptionSetRojoAnulaciones)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(195, 123)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Anulaciones"
        '
        'UltraOptionSetRojoAnulaciones
        '
        Me.UltraOptionSetRojoAnulaciones.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetRojoAnulaciones.CheckedIndex = 0
        Me.UltraOptionSetRojoAnulaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "CocZonaColorRojoAnulacionesDis", True))
        Me.UltraOptionSetRojoAnulaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraOptionSetRojoAnulaciones.ItemAppearance = Appearance4
        ValueListItem10.DataValue = CType(0, Short)
        ValueListItem10.DisplayText = "Según Diseño"
        ValueListItem11.DataValue = CType(1, Short)
        ValueListItem11.DisplayText = "Cabecera Rojo"
        ValueListItem12.DataValue = CType(2, Short)
        ValueListItem12.DisplayText = "Líneas Rojo"
        ValueListItem13.DataValue = CType(3, Short)
        ValueListItem13.DisplayText = "Cabecera y Líneas Rojo"
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem10)
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem11)
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem12)
        Me.UltraOptionSetRojoAnulaciones.Items.Add(ValueListItem13)
        Me.UltraOptionSetRojoAnulaciones.ItemSpacingVertical = 5
        Me.UltraOptionSetRojoAnulaciones.Location = New System.Drawing.Point(3, 17)
        Me.UltraOptionSetRojoAnulaciones.Name = "UltraOptionSetRojoAnulaciones"
        Me.UltraOptionSetRojoAnulaciones.Size = New System.Drawing.Size(189, 103)
        Me.UltraOptionSetRojoAnulaciones.TabIndex = 4
        Me.UltraOptionSetRojoAnulaciones.Text = "Según Diseño"
        '
        'ButtonAceptar
        '
        Me.ButtonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAceptar.ConHover = True
        Me.ButtonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.ButtonAceptar.Image = Nothing
        Me.ButtonAceptar.Location = New System.Drawing.Point(326, 11)
        Me.ButtonAceptar.Name = "ButtonAceptar"
        Me.ButtonAceptar.Size = New System.Drawing.Size(115, 45)
        Me.ButtonAceptar.TabIndex = 10
        Me.ButtonAceptar.Text = "Aceptar"
        Me.ButtonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCancelar.ConHover = True
        Me.ButtonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ButtonCancelar.Image = Nothing
        Me.ButtonCancelar.Location = New System.Drawing.Point(14, 11)
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.Size = New System.Drawing.Size(116, 45)
        Me.ButtonCancelar.TabIndex = 11
        Me.ButtonCancelar.Text = "Cancelar"
        Me.ButtonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZDsConfiguracionDisenyo
        '
        Me.ZDsConfiguracionDisenyo.DataSetName = "zDsConfiguracionDisenyo"
        Me.ZDsConfiguracionDisenyo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NivelesImpresionBindingSource
        '
        Me.NivelesImpresionBindingSource.DataMember = "NivelesImpresion"
        Me.NivelesImpresionBindingSource.DataSource = Me.ZDsConfiguracionDisenyo
        '
        'NivelesImpresionUltraGrid
        '
        Me.NivelesImpresionUltraGrid.ArribaAbajo = False
        Me.NivelesImpresionUltraGrid.AsignarLayoutEdicion = True
        Me.NivelesImpresionUltraGrid.AsignarLayoutLectura = False
        Me.NivelesImpresionUltraGrid.BloquearEdicion = False
        Me.NivelesImpresionUltraGrid.DataSource = Me.NivelesImpresionBindingSource
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelesImpresionUltraGrid.DisplayLayout.Appearance = Appearance5
        Me.NivelesImpresionUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.AutoEdit = False
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.Caption = "Nivel"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 48
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 363
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.NivelesImpresionUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.NivelesImpresionUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.NivelesImpresionUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.FixedRowAppearance = Appearance8
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance16
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.NivelesImpresionUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance22
        Me.NivelesImpresionUltraGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.NivelesImpresionUltraGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NivelesImpresionUltraGrid.Location = New System.Drawing.Point(10, 277)
        Me.NivelesImpresionUltraGrid.Name = "NivelesImpresionUltraGrid"
        Me.NivelesImpresionUltraGrid.Size = New System.Drawing.Size(432, 204)
        Me.NivelesImpresionUltraGrid.TabIndex = 11
        '
        'CocEspacioFinalDeDocumentoMMCMtoEditorNumerico
        '
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "CocEspacioFinalDeDocumentoMM", True))
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.Location = New System.Drawing.Point(196, 245)
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.MaskInput = "nn"
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.Name = "CocEspacioFinalDeDocumentoMMCMtoEditorNumerico"
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.Size = New System.Drawing.Size(39, 22)
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.TabIndex = 12
        Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico.Value = Nothing
        '
        'FormOpcionesCocinaCLP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 558)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(461, 550)
        Me.Name = "FormOpcionesCocinaCLP"
        Me.ShowInTaskbar = False
        Me.Text = "OPCIONES DE ENVÍO A COCINA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.ZClsImpresion_OpcionesCLPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.UltraOptionSetImprimirCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.UltraOptionSetordenComentSupl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.UltraOptionSetRojoCambios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.UltraOptionSetRojoAnulaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZDsConfiguracionDisenyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelesImpresionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelesImpresionUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CocEspacioFinalDeDocumentoMMCMtoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ZClsImpresion_OpcionesCLPBindingSource As BindingSource
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents UltraOptionSetImprimirCabecera As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents UltraOptionSetordenComentSupl As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents UltraOptionSetRojoCambios As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents UltraOptionSetRojoAnulaciones As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ButtonAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents ZDsConfiguracionDisenyo As zDsConfiguracionDisenyo
    Friend WithEvents NivelesImpresionBindingSource As BindingSource
    Friend WithEvents NivelesImpresionUltraGrid As TellaNoGrid
    Friend WithEvents CocEspacioFinalDeDocumentoMMCMtoEditorNumerico As TellaNoEditorNumerico
    Friend WithEvents CocEspacioFinalDeDocumentoMMLabel As System.Windows.Forms.Label

End Class
