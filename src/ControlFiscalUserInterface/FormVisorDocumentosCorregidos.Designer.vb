<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVisorDocumentosCorregidos
    Inherits System.Windows.Forms.Form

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
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ButtonSalir = New System.Windows.Forms.Button()
        Me.ButtonExportarDocumentoActual = New System.Windows.Forms.Button()
        Me.ButtonExportarDocumentos = New System.Windows.Forms.Button()
        Me.LabelDirectorio = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBoxExportat = New System.Windows.Forms.GroupBox()
        Me.ButtonSeleccionDirectorio = New System.Windows.Forms.Button()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.lblNumero = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBoxCorregidos = New System.Windows.Forms.ListBox()
        Me.lblCodigoSeguimientoWeb = New System.Windows.Forms.Label()
        Me.lblEstadoFacturaWeb = New System.Windows.Forms.Label()
        Me.lblFechaPresentacionWeb = New System.Windows.Forms.Label()
        Me.lblMensajeWeb = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ResultadoFirmaEntityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBoxExportat.SuspendLayout()
        CType(Me.ResultadoFirmaEntityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(465, 88)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(4)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(27, 26)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(530, 590)
        Me.WebBrowser1.TabIndex = 2
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSalir.Location = New System.Drawing.Point(727, 684)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(268, 40)
        Me.ButtonSalir.TabIndex = 9
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.UseVisualStyleBackColor = True
        '
        'ButtonExportarDocumentoActual
        '
        Me.ButtonExportarDocumentoActual.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExportarDocumentoActual.Location = New System.Drawing.Point(370, 684)
        Me.ButtonExportarDocumentoActual.Name = "ButtonExportarDocumentoActual"
        Me.ButtonExportarDocumentoActual.Size = New System.Drawing.Size(268, 40)
        Me.ButtonExportarDocumentoActual.TabIndex = 7
        Me.ButtonExportarDocumentoActual.Text = "Exportar"
        Me.ButtonExportarDocumentoActual.UseVisualStyleBackColor = True
        '
        'ButtonExportarDocumentos
        '
        Me.ButtonExportarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExportarDocumentos.Location = New System.Drawing.Point(10, 684)
        Me.ButtonExportarDocumentos.Name = "ButtonExportarDocumentos"
        Me.ButtonExportarDocumentos.Size = New System.Drawing.Size(268, 40)
        Me.ButtonExportarDocumentos.TabIndex = 8
        Me.ButtonExportarDocumentos.Text = "Exportar Lista"
        Me.ButtonExportarDocumentos.UseVisualStyleBackColor = True
        '
        'LabelDirectorio
        '
        Me.LabelDirectorio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDirectorio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDirectorio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDirectorio.Location = New System.Drawing.Point(6, 25)
        Me.LabelDirectorio.Name = "LabelDirectorio"
        Me.LabelDirectorio.Size = New System.Drawing.Size(453, 26)
        Me.LabelDirectorio.TabIndex = 9
        Me.LabelDirectorio.Text = "#Click para seleccionar directorio#"
        Me.LabelDirectorio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxExportat
        '
        Me.GroupBoxExportat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxExportat.Controls.Add(Me.ButtonSeleccionDirectorio)
        Me.GroupBoxExportat.Controls.Add(Me.LabelDirectorio)
        Me.GroupBoxExportat.Location = New System.Drawing.Point(465, 12)
        Me.GroupBoxExportat.Name = "GroupBoxExportat"
        Me.GroupBoxExportat.Size = New System.Drawing.Size(530, 69)
        Me.GroupBoxExportat.TabIndex = 10
        Me.GroupBoxExportat.TabStop = False
        Me.GroupBoxExportat.Text = "Directorio de Exportación"
        '
        'ButtonSeleccionDirectorio
        '
        Me.ButtonSeleccionDirectorio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSeleccionDirectorio.Location = New System.Drawing.Point(465, 24)
        Me.ButtonSeleccionDirectorio.Name = "ButtonSeleccionDirectorio"
        Me.ButtonSeleccionDirectorio.Size = New System.Drawing.Size(59, 27)
        Me.ButtonSeleccionDirectorio.TabIndex = 10
        Me.ButtonSeleccionDirectorio.Text = "..."
        Me.ButtonSeleccionDirectorio.UseVisualStyleBackColor = True
        '
        'lblSerie
        '
        Me.lblSerie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Location = New System.Drawing.Point(16, 11)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(196, 32)
        Me.lblSerie.TabIndex = 11
        Me.lblSerie.Text = "Serie"
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumero
        '
        Me.lblNumero.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.Location = New System.Drawing.Point(226, 11)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(226, 32)
        Me.lblNumero.TabIndex = 12
        Me.lblNumero.Text = "numero"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(211, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 19)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ListBoxCorregidos
        '
        Me.ListBoxCorregidos.FormattingEnabled = True
        Me.ListBoxCorregidos.ItemHeight = 17
        Me.ListBoxCorregidos.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ListBoxCorregidos.Location = New System.Drawing.Point(11, 72)
        Me.ListBoxCorregidos.Name = "ListBoxCorregidos"
        Me.ListBoxCorregidos.Size = New System.Drawing.Size(43, 599)
        Me.ListBoxCorregidos.TabIndex = 17
        '
        'lblCodigoSeguimientoWeb
        '
        Me.lblCodigoSeguimientoWeb.AutoSize = True
        Me.lblCodigoSeguimientoWeb.Location = New System.Drawing.Point(210, 88)
        Me.lblCodigoSeguimientoWeb.Name = "lblCodigoSeguimientoWeb"
        Me.lblCodigoSeguimientoWeb.Size = New System.Drawing.Size(166, 17)
        Me.lblCodigoSeguimientoWeb.TabIndex = 18
        Me.lblCodigoSeguimientoWeb.Text = "CodigoSeguimientoWeb"
        '
        'lblEstadoFacturaWeb
        '
        Me.lblEstadoFacturaWeb.AutoSize = True
        Me.lblEstadoFacturaWeb.Location = New System.Drawing.Point(210, 155)
        Me.lblEstadoFacturaWeb.Name = "lblEstadoFacturaWeb"
        Me.lblEstadoFacturaWeb.Size = New System.Drawing.Size(135, 17)
        Me.lblEstadoFacturaWeb.TabIndex = 19
        Me.lblEstadoFacturaWeb.Text = "EstadoFacturaWeb"
        '
        'lblFechaPresentacionWeb
        '
        Me.lblFechaPresentacionWeb.AutoSize = True
        Me.lblFechaPresentacionWeb.Location = New System.Drawing.Point(210, 122)
        Me.lblFechaPresentacionWeb.Name = "lblFechaPresentacionWeb"
        Me.lblFechaPresentacionWeb.Size = New System.Drawing.Size(166, 17)
        Me.lblFechaPresentacionWeb.TabIndex = 20
        Me.lblFechaPresentacionWeb.Text = "FechaPresentacionWeb"
        '
        'lblMensajeWeb
        '
        Me.lblMensajeWeb.Location = New System.Drawing.Point(63, 213)
        Me.lblMensajeWeb.Name = "lblMensajeWeb"
        Me.lblMensajeWeb.Size = New System.Drawing.Size(392, 455)
        Me.lblMensajeWeb.TabIndex = 21
        Me.lblMensajeWeb.Text = "MensajeWeb"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(63, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Codigo Seguimiento:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(63, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 17)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Fecha Presentacion:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(63, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Estado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(63, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 17)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Mensaje:"
        '
        'ResultadoFirmaEntityBindingSource
        '
        Me.ResultadoFirmaEntityBindingSource.DataSource = GetType(ResultadoFirmaData)
        '
        'FormVisorDocumentosCorregidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblMensajeWeb)
        Me.Controls.Add(Me.lblFechaPresentacionWeb)
        Me.Controls.Add(Me.lblEstadoFacturaWeb)
        Me.Controls.Add(Me.lblCodigoSeguimientoWeb)
        Me.Controls.Add(Me.ListBoxCorregidos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblNumero)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.GroupBoxExportat)
        Me.Controls.Add(Me.ButtonSalir)
        Me.Controls.Add(Me.ButtonExportarDocumentos)
        Me.Controls.Add(Me.ButtonExportarDocumentoActual)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormVisorDocumentosCorregidos"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VISOR DE DOCUMENTOS CORREGIDOS"
        Me.GroupBoxExportat.ResumeLayout(False)
        CType(Me.ResultadoFirmaEntityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ResultadoFirmaEntityBindingSource As BindingSource
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents ButtonExportarDocumentoActual As Button
    Friend WithEvents ButtonExportarDocumentos As Button
    Friend WithEvents LabelDirectorio As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ButtonSalir As Button
    Friend WithEvents GroupBoxExportat As GroupBox
    Friend WithEvents ButtonSeleccionDirectorio As Button
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBoxCorregidos As System.Windows.Forms.ListBox
    Friend WithEvents lblCodigoSeguimientoWeb As System.Windows.Forms.Label
    Friend WithEvents lblEstadoFacturaWeb As System.Windows.Forms.Label
    Friend WithEvents lblFechaPresentacionWeb As System.Windows.Forms.Label
    Friend WithEvents lblMensajeWeb As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
