<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMultiempresaLectura
    Inherits CapaUtil.FormBaseVisualConPie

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
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ErrorProviderEmp = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblEmpresaActiva = New System.Windows.Forms.Label
        Me.UG = New CapaUtil.TellaNoGrid
        Me.BsEmpresas = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMultiempresa = New CapaUtil.DsMultiempresa
        Me.btnCancelar = New CapaRecursos.BotonNaranja
        Me.btnAceptar = New CapaRecursos.BotonNaranja
        Me.Ayuda = New CapaRecursos.BotonNaranja
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ErrorProviderEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMultiempresa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Controls.Add(Me.Ayuda)
        Me.PanelPie.Location = New System.Drawing.Point(0, 349)
        Me.PanelPie.Size = New System.Drawing.Size(611, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(611, 418)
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
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(586, 328)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        '
        'lblEmpresaActiva
        '
        Me.lblEmpresaActiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblEmpresaActiva.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = False
        Me.UG.AsignarLayoutLectura = True
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.BsEmpresas
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Width = 90
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Width = 362
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.UG.DisplayLayout.Override.HeaderClickAction = CType(2, Infragistics.Win.UltraWinGrid.HeaderClickAction)
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.UG.DisplayLayout.Override.SummaryDisplayArea = CType(16, Infragistics.Win.UltraWinGrid.SummaryDisplayAreas)
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.UG.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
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
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(27, 15)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(148, 37)
        Me.btnCancelar.TabIndex = 68
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = True
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(419, 15)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(162, 37)
        Me.btnAceptar.TabIndex = 67
        Me.btnAceptar.Text = "ACEPTAR"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.ConHover = True
        Me.Ayuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.Ayuda.Image = Nothing
        Me.Ayuda.Location = New System.Drawing.Point(231, 15)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(132, 37)
        Me.Ayuda.TabIndex = 11
        Me.Ayuda.Text = "AYUDA"
        Me.Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMultiempresaLectura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 418)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormMultiempresaLectura"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN MULTIEMPRESA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ErrorProviderEmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMultiempresa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ayuda As CapaRecursos.BotonNaranja
    Friend WithEvents ErrorProviderEmp As System.Windows.Forms.ErrorProvider
    Friend WithEvents UG As CapaUtil.TellaNoGrid
    Friend WithEvents BsEmpresas As System.Windows.Forms.BindingSource
    Friend WithEvents DsMultiempresa As DsMultiempresa
    Friend WithEvents btnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents lblEmpresaActiva As Label
End Class
