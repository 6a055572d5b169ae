<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVisorDocumentos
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewDocumentos = New System.Windows.Forms.DataGridView()
        Me.Serie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentoFirmadoZIP = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Identificativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultadoFirmaEntityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ComboBoxSerie = New System.Windows.Forms.ComboBox()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.GroupBoxParametros = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonSalir = New System.Windows.Forms.Button()
        Me.ButtonExportarDocumentoActual = New System.Windows.Forms.Button()
        Me.ButtonExportarDocumentos = New System.Windows.Forms.Button()
        Me.LabelDirectorio = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBoxExportat = New System.Windows.Forms.GroupBox()
        Me.ButtonSeleccionDirectorio = New System.Windows.Forms.Button()
        Me.ButtonVerCorregidos = New System.Windows.Forms.Button()
        CType(Me.DataGridViewDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultadoFirmaEntityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxParametros.SuspendLayout()
        Me.GroupBoxExportat.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewDocumentos
        '
        Me.DataGridViewDocumentos.AllowUserToAddRows = False
        Me.DataGridViewDocumentos.AllowUserToDeleteRows = False
        Me.DataGridViewDocumentos.AllowUserToOrderColumns = True
        Me.DataGridViewDocumentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewDocumentos.AutoGenerateColumns = False
        Me.DataGridViewDocumentos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDocumentos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewDocumentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewDocumentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serie, Me.DocumentoFirmadoZIP, Me.Numero, Me.Fecha, Me.Identificativo})
        Me.DataGridViewDocumentos.DataSource = Me.ResultadoFirmaEntityBindingSource
        Me.DataGridViewDocumentos.GridColor = System.Drawing.Color.DarkGray
        Me.DataGridViewDocumentos.Location = New System.Drawing.Point(9, 220)
        Me.DataGridViewDocumentos.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridViewDocumentos.MultiSelect = False
        Me.DataGridViewDocumentos.Name = "DataGridViewDocumentos"
        Me.DataGridViewDocumentos.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDocumentos.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewDocumentos.RowTemplate.ReadOnly = True
        Me.DataGridViewDocumentos.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDocumentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewDocumentos.ShowCellErrors = False
        Me.DataGridViewDocumentos.ShowEditingIcon = False
        Me.DataGridViewDocumentos.ShowRowErrors = False
        Me.DataGridViewDocumentos.Size = New System.Drawing.Size(448, 458)
        Me.DataGridViewDocumentos.TabIndex = 0
        '
        'Serie
        '
        Me.Serie.DataPropertyName = "Serie"
        Me.Serie.HeaderText = "Serie"
        Me.Serie.Name = "Serie"
        Me.Serie.ReadOnly = True
        Me.Serie.Width = 67
        '
        'DocumentoFirmadoZIP
        '
        Me.DocumentoFirmadoZIP.DataPropertyName = "DocumentoFirmadoZIP"
        Me.DocumentoFirmadoZIP.HeaderText = "DocumentoFirmadoZIP"
        Me.DocumentoFirmadoZIP.Name = "DocumentoFirmadoZIP"
        Me.DocumentoFirmadoZIP.ReadOnly = True
        Me.DocumentoFirmadoZIP.Visible = False
        Me.DocumentoFirmadoZIP.Width = 165
        '
        'Numero
        '
        Me.Numero.DataPropertyName = "Numero"
        Me.Numero.HeaderText = "Número"
        Me.Numero.Name = "Numero"
        Me.Numero.ReadOnly = True
        Me.Numero.Width = 85
        '
        'Fecha
        '
        Me.Fecha.DataPropertyName = "Fecha"
        Me.Fecha.HeaderText = "Fecha"
        Me.Fecha.Name = "Fecha"
        Me.Fecha.ReadOnly = True
        Me.Fecha.Width = 74
        '
        'Identificativo
        '
        Me.Identificativo.DataPropertyName = "Identificativo"
        Me.Identificativo.HeaderText = "Identificativo"
        Me.Identificativo.Name = "Identificativo"
        Me.Identificativo.ReadOnly = True
        Me.Identificativo.Width = 112
        '
        'ResultadoFirmaEntityBindingSource
        '
        Me.ResultadoFirmaEntityBindingSource.DataSource = GetType(ControlFiscal.UserInterface.ResultadoFirmaData)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(465, 88)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(4)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(27, 26)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(530, 590)
        Me.WebBrowser1.TabIndex = 2
        '
        'ComboBoxSerie
        '
        Me.ComboBoxSerie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSerie.FormattingEnabled = True
        Me.ComboBoxSerie.Location = New System.Drawing.Point(67, 27)
        Me.ComboBoxSerie.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxSerie.Name = "ComboBoxSerie"
        Me.ComboBoxSerie.Size = New System.Drawing.Size(170, 25)
        Me.ComboBoxSerie.TabIndex = 4
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(247, 18)
        Me.MonthCalendar1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.MonthCalendar1.MinDate = New Date(2020, 1, 1, 0, 0, 0, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ShowToday = False
        Me.MonthCalendar1.TabIndex = 5
        '
        'GroupBoxParametros
        '
        Me.GroupBoxParametros.Controls.Add(Me.MonthCalendar1)
        Me.GroupBoxParametros.Controls.Add(Me.Label1)
        Me.GroupBoxParametros.Controls.Add(Me.ComboBoxSerie)
        Me.GroupBoxParametros.Location = New System.Drawing.Point(9, 12)
        Me.GroupBoxParametros.Name = "GroupBoxParametros"
        Me.GroupBoxParametros.Size = New System.Drawing.Size(448, 201)
        Me.GroupBoxParametros.TabIndex = 6
        Me.GroupBoxParametros.TabStop = False
        Me.GroupBoxParametros.Text = "Parámetros de Selección"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Serie"
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSalir.Location = New System.Drawing.Point(796, 684)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(200, 40)
        Me.ButtonSalir.TabIndex = 9
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.UseVisualStyleBackColor = True
        '
        'ButtonExportarDocumentoActual
        '
        Me.ButtonExportarDocumentoActual.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExportarDocumentoActual.Location = New System.Drawing.Point(272, 684)
        Me.ButtonExportarDocumentoActual.Name = "ButtonExportarDocumentoActual"
        Me.ButtonExportarDocumentoActual.Size = New System.Drawing.Size(200, 40)
        Me.ButtonExportarDocumentoActual.TabIndex = 7
        Me.ButtonExportarDocumentoActual.Text = "Exportar"
        Me.ButtonExportarDocumentoActual.UseVisualStyleBackColor = True
        '
        'ButtonExportarDocumentos
        '
        Me.ButtonExportarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExportarDocumentos.Location = New System.Drawing.Point(10, 684)
        Me.ButtonExportarDocumentos.Name = "ButtonExportarDocumentos"
        Me.ButtonExportarDocumentos.Size = New System.Drawing.Size(200, 40)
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
        'ButtonVerCorregidos
        '
        Me.ButtonVerCorregidos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVerCorregidos.Enabled = False
        Me.ButtonVerCorregidos.Location = New System.Drawing.Point(534, 684)
        Me.ButtonVerCorregidos.Name = "ButtonVerCorregidos"
        Me.ButtonVerCorregidos.Size = New System.Drawing.Size(200, 40)
        Me.ButtonVerCorregidos.TabIndex = 11
        Me.ButtonVerCorregidos.Text = "Ver Corregidos"
        Me.ButtonVerCorregidos.UseVisualStyleBackColor = True
        '
        'FormVisorDocumentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.ButtonVerCorregidos)
        Me.Controls.Add(Me.GroupBoxExportat)
        Me.Controls.Add(Me.ButtonSalir)
        Me.Controls.Add(Me.ButtonExportarDocumentos)
        Me.Controls.Add(Me.ButtonExportarDocumentoActual)
        Me.Controls.Add(Me.GroupBoxParametros)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.DataGridViewDocumentos)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormVisorDocumentos"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VISOR DE DOCUMENTOS"
        CType(Me.DataGridViewDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultadoFirmaEntityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxParametros.ResumeLayout(False)
        Me.GroupBoxParametros.PerformLayout()
        Me.GroupBoxExportat.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewDocumentos As DataGridView
    Friend WithEvents ResultadoFirmaEntityBindingSource As BindingSource
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents ComboBoxSerie As ComboBox
    Friend WithEvents MonthCalendar1 As MonthCalendar
    Friend WithEvents GroupBoxParametros As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonExportarDocumentoActual As Button
    Friend WithEvents ButtonExportarDocumentos As Button
    Friend WithEvents LabelDirectorio As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Serie As DataGridViewTextBoxColumn
    Friend WithEvents DocumentoFirmadoZIP As DataGridViewImageColumn
    Friend WithEvents Numero As DataGridViewTextBoxColumn
    Friend WithEvents Fecha As DataGridViewTextBoxColumn
    Friend WithEvents Identificativo As DataGridViewTextBoxColumn
    Friend WithEvents ButtonSalir As Button
    Friend WithEvents GroupBoxExportat As GroupBox
    Friend WithEvents ButtonSeleccionDirectorio As Button
    Friend WithEvents ButtonVerCorregidos As Button
End Class
