<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMultiempresaSeleccion
    Inherits FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ErrorProviderEmp = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblEmpresaActiva = New System.Windows.Forms.Label()
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.BsEmpresas = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMultiempresa = New CapaUtil.DsMultiempresa()
        Me.btnSinMultiempresa = New CapaRecursos.BotonNaranja()
        Me.btnCancelar = New CapaRecursos.BotonNaranja()
        Me.btnAceptar = New CapaRecursos.BotonNaranja()
        Me.Ayuda = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout
        Me.PanelPpal.SuspendLayout
        CType(Me.ErrorProviderEmp,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox1.SuspendLayout
        CType(Me.UG,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.BsEmpresas,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DsMultiempresa,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnSinMultiempresa)
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Controls.Add(Me.Ayuda)
        Me.PanelPie.Location = New System.Drawing.Point(0, 343)
        Me.PanelPie.Size = New System.Drawing.Size(611, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(611, 412)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ErrorProviderEmp
        '
        Me.ErrorProviderEmp.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblEmpresaActiva)
        Me.GroupBox1.Controls.Add(Me.UG)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(586, 328)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = false
        '
        'lblEmpresaActiva
        '
        Me.lblEmpresaActiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lblEmpresaActiva.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblEmpresaActiva.ForeColor = System.Drawing.Color.Maroon
        Me.lblEmpresaActiva.Location = New System.Drawing.Point(20, 295)
        Me.lblEmpresaActiva.Name = "lblEmpresaActiva"
        Me.lblEmpresaActiva.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEmpresaActiva.Size = New System.Drawing.Size(546, 26)
        Me.lblEmpresaActiva.TabIndex = 68
        Me.lblEmpresaActiva.Text = "Empresa Activa:"
        Me.lblEmpresaActiva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UG
        '
        Me.UG.ArribaAbajo = false
        Me.UG.AsignarLayoutEdicion = false
        Me.UG.AsignarLayoutLectura = true
        Me.UG.BloquearEdicion = false
        Me.UG.DataSource = Me.BsEmpresas
        Me.UG.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 105
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 423
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.UG.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.UG.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.UG.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.UG.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.UG.Location = New System.Drawing.Point(17, 24)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(549, 258)
        Me.UG.TabIndex = 67
        '
        'BsEmpresas
        '
        Me.BsEmpresas.DataMember = "Empresas"
        Me.BsEmpresas.DataSource = Me.DsMultiempresa
        '
        'DsMultiempresa
        '
        Me.DsMultiempresa.DataSetName = "DsMultiempresa"
        Me.DsMultiempresa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSinMultiempresa
        '
        Me.btnSinMultiempresa.BackColor = System.Drawing.Color.Transparent
        Me.btnSinMultiempresa.ConHover = true
        Me.btnSinMultiempresa.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnSinMultiempresa.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.btnSinMultiempresa.Image = Nothing
        Me.btnSinMultiempresa.Location = New System.Drawing.Point(288, 15)
        Me.btnSinMultiempresa.Name = "btnSinMultiempresa"
        Me.btnSinMultiempresa.Size = New System.Drawing.Size(161, 37)
        Me.btnSinMultiempresa.TabIndex = 69
        Me.btnSinMultiempresa.Text = "SIN MULTIEMPRESA"
        Me.btnSinMultiempresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = true
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(11, 15)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(132, 37)
        Me.btnCancelar.TabIndex = 68
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = true
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(465, 15)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(132, 37)
        Me.btnAceptar.TabIndex = 67
        Me.btnAceptar.Text = "ACEPTAR"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.ConHover = true
        Me.Ayuda.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Interrogacion
        Me.Ayuda.Image = Nothing
        Me.Ayuda.Location = New System.Drawing.Point(159, 15)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(113, 37)
        Me.Ayuda.TabIndex = 11
        Me.Ayuda.Text = "AYUDA"
        Me.Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMultiempresaSeleccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 412)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormMultiempresaSeleccion"
        Me.ShowInTaskbar = false
        Me.Text = "SELECCIÓN MULTIEMPRESA"
        Me.PanelPie.ResumeLayout(false)
        Me.PanelPpal.ResumeLayout(false)
        CType(Me.ErrorProviderEmp,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        CType(Me.UG,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BsEmpresas,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DsMultiempresa,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Ayuda As CapaRecursos.BotonNaranja
    Friend WithEvents ErrorProviderEmp As System.Windows.Forms.ErrorProvider
    Friend WithEvents UG As TellaNoGrid
    Friend WithEvents BsEmpresas As System.Windows.Forms.BindingSource
    Friend WithEvents DsMultiempresa As CapaUtil.DsMultiempresa
    Friend WithEvents btnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents lblEmpresaActiva As Label
    Friend WithEvents btnSinMultiempresa As CapaRecursos.BotonNaranja
End Class
