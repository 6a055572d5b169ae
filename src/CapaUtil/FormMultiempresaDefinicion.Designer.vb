<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMultiempresaDefinicion
    Inherits CapaUtil.FormBaseVisualConPie

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ErrorProviderEmp = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblEmpresaActiva = New System.Windows.Forms.Label()
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.BsEmpresas = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMultiempresa = New CapaUtil.DsMultiempresa()
        Me.btnBorrarLinea = New CapaRecursos.BotonNaranja()
        Me.btnCancelar = New CapaRecursos.BotonNaranja()
        Me.btnGrabar = New CapaRecursos.BotonNaranja()
        Me.Ayuda = New CapaRecursos.BotonNaranja()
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
        Me.PanelPie.Controls.Add(Me.btnBorrarLinea)
        Me.PanelPie.Controls.Add(Me.Ayuda)
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Controls.Add(Me.btnGrabar)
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
        Me.GroupBox1.Location = New System.Drawing.Point(11, 9)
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
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.BsEmpresas
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance10
        Me.UG.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 105
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Width = 423
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn6})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance7
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance1
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'btnBorrarLinea
        '
        Me.btnBorrarLinea.BackColor = System.Drawing.Color.Transparent
        Me.btnBorrarLinea.ConHover = True
        Me.btnBorrarLinea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarLinea.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.btnBorrarLinea.Image = Nothing
        Me.btnBorrarLinea.Location = New System.Drawing.Point(311, 15)
        Me.btnBorrarLinea.Name = "btnBorrarLinea"
        Me.btnBorrarLinea.Size = New System.Drawing.Size(132, 37)
        Me.btnBorrarLinea.TabIndex = 69
        Me.btnBorrarLinea.Text = "BORRAR LÍNEA"
        Me.btnBorrarLinea.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.XCancelar
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(19, 15)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(132, 37)
        Me.btnCancelar.TabIndex = 68
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGrabar
        '
        Me.btnGrabar.BackColor = System.Drawing.Color.Transparent
        Me.btnGrabar.ConHover = True
        Me.btnGrabar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Confirm
        Me.btnGrabar.Image = Nothing
        Me.btnGrabar.Location = New System.Drawing.Point(457, 15)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(132, 37)
        Me.btnGrabar.TabIndex = 67
        Me.btnGrabar.Text = "GRABAR"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.ConHover = True
        Me.Ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.Ayuda.Image = Nothing
        Me.Ayuda.Location = New System.Drawing.Point(165, 15)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(132, 37)
        Me.Ayuda.TabIndex = 11
        Me.Ayuda.Text = "AYUDA"
        Me.Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMultiempresaDefinicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 418)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormMultiempresaDefinicion"
        Me.ShowInTaskbar = False
        Me.Text = "DEFINICIÓN MULTIEMPRESA"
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
    Friend WithEvents ErrorProviderEmp As ErrorProvider
    Friend WithEvents UG As TellaNoGrid
    Friend WithEvents BsEmpresas As BindingSource
    Friend WithEvents DsMultiempresa As DsMultiempresa
    Friend WithEvents btnGrabar As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents lblEmpresaActiva As Label
    Friend WithEvents btnBorrarLinea As CapaRecursos.BotonNaranja
End Class
