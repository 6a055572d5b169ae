Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeliveryCustomersForm
    Inherits FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle_Envio")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Envio")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Envio")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Envio")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo_Envio")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil_Envio")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega_Cliente")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido1")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido2")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido3")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido4")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Ultimo_Consumo")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ultimo_Consumo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Ultimo_Consumo")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Ultimo_Consumo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Ultimo_Consumo")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_Mes")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Mes")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mes_Ventas")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_Anyo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Anyo")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anyo_Ventas")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pulsera")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil_Plus")
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Clientes_SDO", -1)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.CopyShippingButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CustomerCardButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SaveSelectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil
        Me.CustomerDataSet = New CapaDatos.DsClientesSDO
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerGrid = New CapaUtil.TellaNoGrid
        Me.PanelPpal.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CustomerGrid)
        Me.PanelPpal.Controls.Add(Me.ButtonPanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(773, 545)
        '
        'Panel2
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.CopyShippingButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Controls.Add(Me.CustomerCardButton)
        Me.ButtonPanel.Controls.Add(Me.SaveSelectButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(629, 6)
        Me.ButtonPanel.Name = "Panel2"
        Me.ButtonPanel.Size = New System.Drawing.Size(140, 308)
        Me.ButtonPanel.TabIndex = 27
        '
        'Funcion2
        '
        Me.CopyShippingButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.CopyShippingButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.CopyShippingButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.CopyShippingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.CopyShippingButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        CType(Me.CopyShippingButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.CopyShippingButton.Location = New System.Drawing.Point(9, 166)
        Me.CopyShippingButton.Name = "Funcion2"
        Me.CopyShippingButton.Size = New System.Drawing.Size(120, 50)
        Me.CopyShippingButton.TabIndex = 49
        CType(Me.CopyShippingButton, CapaRecursos.BotonNaranja).Text = "Copiar Datos Para Envío"
        CType(Me.CopyShippingButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion1
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.ExitButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.ExitButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ExitButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        CType(Me.ExitButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(9, 242)
        Me.ExitButton.Name = "Funcion1"
        Me.ExitButton.Size = New System.Drawing.Size(120, 50)
        Me.ExitButton.TabIndex = 48
        CType(Me.ExitButton, CapaRecursos.BotonNaranja).Text = "Salir"
        CType(Me.ExitButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion3
        '
        Me.CustomerCardButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.CustomerCardButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.CustomerCardButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.CustomerCardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.CustomerCardButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        CType(Me.CustomerCardButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.CustomerCardButton.Location = New System.Drawing.Point(9, 90)
        Me.CustomerCardButton.Name = "Funcion3"
        Me.CustomerCardButton.Size = New System.Drawing.Size(120, 50)
        Me.CustomerCardButton.TabIndex = 47
        CType(Me.CustomerCardButton, CapaRecursos.BotonNaranja).Text = "Ficha Cliente"
        CType(Me.CustomerCardButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion5
        '
        Me.SaveSelectButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.SaveSelectButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.SaveSelectButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveSelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.SaveSelectButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        CType(Me.SaveSelectButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.SaveSelectButton.Location = New System.Drawing.Point(9, 14)
        Me.SaveSelectButton.Name = "Funcion5"
        Me.SaveSelectButton.Size = New System.Drawing.Size(120, 50)
        Me.SaveSelectButton.TabIndex = 46
        CType(Me.SaveSelectButton, CapaRecursos.BotonNaranja).Text = "Grabar/Selec."
        CType(Me.SaveSelectButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZTecladoTactil1
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(4, 320)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(765, 222)
        Me.TouchKeyboard.TabIndex = 26
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'DsClientesSDO1
        '
        Me.CustomerDataSet.DataSetName = "DsClientesSDO"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.CustomerBindingSource.DataMember = "Clientes_SDO"
        Me.CustomerBindingSource.DataSource = Me.CustomerDataSet
        '
        'Grid
        '
        Me.CustomerGrid.ArribaAbajo = False
        Me.CustomerGrid.AsignarLayoutEdicion = False
        Me.CustomerGrid.AsignarLayoutLectura = True
        Me.CustomerGrid.BloquearEdicion = False
        Me.CustomerGrid.DataSource = Me.CustomerBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38})
        Me.CustomerGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CustomerGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.CustomerGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.CustomerGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CustomerGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.CustomerGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.CustomerGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.CustomerGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.CustomerGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.CustomerGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerGrid.Location = New System.Drawing.Point(4, 6)
        Me.CustomerGrid.Name = "Grid"
        Me.CustomerGrid.Size = New System.Drawing.Size(619, 308)
        Me.CustomerGrid.TabIndex = 28
        '
        'FormTpvClientesTactilSDO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 545)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvClientesTactilSDO"
        Me.ShowInTaskbar = False
        Me.Text = "CONTROL DE CLIENTES SERVICIO DOMICILIO"
        Me.PanelPpal.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CustomerCardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveSelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CustomerDataSet As CapaDatos.DsClientesSDO
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CopyShippingButton As CapaUtil.TellaNoBotonSinFoco

End Class
