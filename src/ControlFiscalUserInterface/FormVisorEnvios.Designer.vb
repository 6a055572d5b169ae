<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVisorEnvios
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGrid = New System.Windows.Forms.DataGridView()
        Me.Serie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoFacturaWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoDescrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaPresentacionWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoSeguimientoWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MensajeWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultadoFirmaEntityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxSerie = New System.Windows.Forms.ComboBox()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.GroupBoxParametros = New System.Windows.Forms.GroupBox()
        Me.btnReiniciaSinLROE = New System.Windows.Forms.Button()
        Me.btnReinicioCorrectos = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReinicioErroresEsquema = New System.Windows.Forms.Button()
        Me.ButtonSalir = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnVerSoloErroneos = New System.Windows.Forms.Button()
        Me.btnVerSoloPendientes = New System.Windows.Forms.Button()
        Me.btnEnvioManual = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnRecalcularCorrectas = New System.Windows.Forms.Button()
        Me.btnFacturaHuerfana = New System.Windows.Forms.Button()
        Me.btnMarcarNoEviado = New System.Windows.Forms.Button()
        Me.btnReinicioSinLROE = New System.Windows.Forms.Button()
        Me.btnReiniciarErrorEnvioPorCertificado = New System.Windows.Forms.Button()
        Me.btnReiniciarEstadoEnvioFecha = New System.Windows.Forms.Button()
        Me.btnReiniciarEstadoEnvioEpigrafes = New System.Windows.Forms.Button()
        Me.btnImportarXML_Corregido = New System.Windows.Forms.Button()
        Me.btnExportarXML = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PanelProcesando = New System.Windows.Forms.Panel()
        Me.lblProcesando = New System.Windows.Forms.Label()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultadoFirmaEntityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxParametros.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PanelProcesando.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid
        '
        Me.DataGrid.AllowUserToAddRows = False
        Me.DataGrid.AllowUserToDeleteRows = False
        Me.DataGrid.AllowUserToOrderColumns = True
        Me.DataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid.AutoGenerateColumns = False
        Me.DataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serie, Me.Numero, Me.Fecha, Me.EstadoFacturaWeb, Me.EstadoDescrip, Me.FechaPresentacionWeb, Me.CodigoSeguimientoWeb, Me.MensajeWeb})
        Me.DataGrid.DataSource = Me.ResultadoFirmaEntityBindingSource
        Me.DataGrid.GridColor = System.Drawing.Color.DarkGray
        Me.DataGrid.Location = New System.Drawing.Point(8, 242)
        Me.DataGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGrid.MultiSelect = False
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid.RowTemplate.ReadOnly = True
        Me.DataGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid.ShowCellErrors = False
        Me.DataGrid.ShowEditingIcon = False
        Me.DataGrid.ShowRowErrors = False
        Me.DataGrid.Size = New System.Drawing.Size(989, 479)
        Me.DataGrid.TabIndex = 0
        '
        'Serie
        '
        Me.Serie.DataPropertyName = "Serie"
        Me.Serie.HeaderText = "Serie"
        Me.Serie.MinimumWidth = 70
        Me.Serie.Name = "Serie"
        Me.Serie.ReadOnly = True
        Me.Serie.Width = 70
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
        'EstadoFacturaWeb
        '
        Me.EstadoFacturaWeb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.EstadoFacturaWeb.DataPropertyName = "Estado"
        Me.EstadoFacturaWeb.HeaderText = "Estado"
        Me.EstadoFacturaWeb.MinimumWidth = 100
        Me.EstadoFacturaWeb.Name = "EstadoFacturaWeb"
        Me.EstadoFacturaWeb.ReadOnly = True
        Me.EstadoFacturaWeb.Visible = False
        '
        'EstadoDescrip
        '
        Me.EstadoDescrip.HeaderText = "Estado"
        Me.EstadoDescrip.Name = "EstadoDescrip"
        Me.EstadoDescrip.ReadOnly = True
        Me.EstadoDescrip.Width = 79
        '
        'FechaPresentacionWeb
        '
        Me.FechaPresentacionWeb.DataPropertyName = "FechaPresentacionWeb"
        Me.FechaPresentacionWeb.HeaderText = "F.Presentacion"
        Me.FechaPresentacionWeb.Name = "FechaPresentacionWeb"
        Me.FechaPresentacionWeb.ReadOnly = True
        Me.FechaPresentacionWeb.Width = 130
        '
        'CodigoSeguimientoWeb
        '
        Me.CodigoSeguimientoWeb.DataPropertyName = "CodigoSeguimientoWeb"
        Me.CodigoSeguimientoWeb.HeaderText = "C.Seguimiento"
        Me.CodigoSeguimientoWeb.Name = "CodigoSeguimientoWeb"
        Me.CodigoSeguimientoWeb.ReadOnly = True
        Me.CodigoSeguimientoWeb.Width = 129
        '
        'MensajeWeb
        '
        Me.MensajeWeb.DataPropertyName = "MensajeWeb"
        Me.MensajeWeb.HeaderText = "Mensaje"
        Me.MensajeWeb.Name = "MensajeWeb"
        Me.MensajeWeb.ReadOnly = True
        Me.MensajeWeb.Width = 87
        '
        'ResultadoFirmaEntityBindingSource
        '
        Me.ResultadoFirmaEntityBindingSource.DataSource = GetType(ControlFiscal.UserInterface.ResultadoFirmaData)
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
        Me.MonthCalendar1.Location = New System.Drawing.Point(46, 60)
        Me.MonthCalendar1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.MonthCalendar1.MinDate = New Date(2020, 1, 1, 0, 0, 0, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ShowToday = False
        Me.MonthCalendar1.TabIndex = 5
        '
        'GroupBoxParametros
        '
        Me.GroupBoxParametros.Controls.Add(Me.btnReiniciaSinLROE)
        Me.GroupBoxParametros.Controls.Add(Me.btnReinicioCorrectos)
        Me.GroupBoxParametros.Controls.Add(Me.MonthCalendar1)
        Me.GroupBoxParametros.Controls.Add(Me.Label1)
        Me.GroupBoxParametros.Controls.Add(Me.ComboBoxSerie)
        Me.GroupBoxParametros.Controls.Add(Me.btnRecalcularCorrectas)
        Me.GroupBoxParametros.Location = New System.Drawing.Point(9, 2)
        Me.GroupBoxParametros.Name = "GroupBoxParametros"
        Me.GroupBoxParametros.Size = New System.Drawing.Size(252, 236)
        Me.GroupBoxParametros.TabIndex = 6
        Me.GroupBoxParametros.TabStop = False
        Me.GroupBoxParametros.Text = "Parámetros de Selección"
        '
        'btnReiniciaSinLROE
        '
        Me.btnReiniciaSinLROE.Location = New System.Drawing.Point(3, 100)
        Me.btnReiniciaSinLROE.Name = "btnReiniciaSinLROE"
        Me.btnReiniciaSinLROE.Size = New System.Drawing.Size(38, 32)
        Me.btnReiniciaSinLROE.TabIndex = 16
        Me.btnReiniciaSinLROE.Tag = "Reinicio envíos correctos pero en TEST"
        Me.btnReiniciaSinLROE.Text = "X2"
        Me.btnReiniciaSinLROE.UseVisualStyleBackColor = True
        Me.btnReiniciaSinLROE.Visible = False
        '
        'btnReinicioCorrectos
        '
        Me.btnReinicioCorrectos.Location = New System.Drawing.Point(2, 61)
        Me.btnReinicioCorrectos.Name = "btnReinicioCorrectos"
        Me.btnReinicioCorrectos.Size = New System.Drawing.Size(38, 32)
        Me.btnReinicioCorrectos.TabIndex = 15
        Me.btnReinicioCorrectos.Tag = "Reinicio envíos correctos pero en TEST"
        Me.btnReinicioCorrectos.Text = "X1"
        Me.btnReinicioCorrectos.UseVisualStyleBackColor = True
        Me.btnReinicioCorrectos.Visible = False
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
        'btnReinicioErroresEsquema
        '
        Me.btnReinicioErroresEsquema.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReinicioErroresEsquema.Location = New System.Drawing.Point(8, 140)
        Me.btnReinicioErroresEsquema.Name = "btnReinicioErroresEsquema"
        Me.btnReinicioErroresEsquema.Size = New System.Drawing.Size(111, 40)
        Me.btnReinicioErroresEsquema.TabIndex = 16
        Me.btnReinicioErroresEsquema.Tag = ""
        Me.btnReinicioErroresEsquema.Text = "Reiniciar errores de esquema"
        Me.btnReinicioErroresEsquema.UseVisualStyleBackColor = True
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Location = New System.Drawing.Point(8, 160)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(216, 51)
        Me.ButtonSalir.TabIndex = 9
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnVerSoloErroneos)
        Me.GroupBox1.Controls.Add(Me.btnVerSoloPendientes)
        Me.GroupBox1.Controls.Add(Me.btnEnvioManual)
        Me.GroupBox1.Location = New System.Drawing.Point(266, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 235)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'btnVerSoloErroneos
        '
        Me.btnVerSoloErroneos.Location = New System.Drawing.Point(18, 160)
        Me.btnVerSoloErroneos.Name = "btnVerSoloErroneos"
        Me.btnVerSoloErroneos.Size = New System.Drawing.Size(216, 51)
        Me.btnVerSoloErroneos.TabIndex = 13
        Me.btnVerSoloErroneos.Text = "Ver documentos erróneos"
        Me.btnVerSoloErroneos.UseVisualStyleBackColor = True
        '
        'btnVerSoloPendientes
        '
        Me.btnVerSoloPendientes.Location = New System.Drawing.Point(18, 94)
        Me.btnVerSoloPendientes.Name = "btnVerSoloPendientes"
        Me.btnVerSoloPendientes.Size = New System.Drawing.Size(216, 51)
        Me.btnVerSoloPendientes.TabIndex = 12
        Me.btnVerSoloPendientes.Text = "Ver documentos pendientes"
        Me.btnVerSoloPendientes.UseVisualStyleBackColor = True
        '
        'btnEnvioManual
        '
        Me.btnEnvioManual.Location = New System.Drawing.Point(18, 28)
        Me.btnEnvioManual.Name = "btnEnvioManual"
        Me.btnEnvioManual.Size = New System.Drawing.Size(216, 51)
        Me.btnEnvioManual.TabIndex = 11
        Me.btnEnvioManual.Text = "Envío manual"
        Me.btnEnvioManual.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnFacturaHuerfana)
        Me.GroupBox2.Controls.Add(Me.btnMarcarNoEviado)
        Me.GroupBox2.Controls.Add(Me.btnReinicioSinLROE)
        Me.GroupBox2.Controls.Add(Me.btnReinicioErroresEsquema)
        Me.GroupBox2.Controls.Add(Me.btnReiniciarErrorEnvioPorCertificado)
        Me.GroupBox2.Controls.Add(Me.btnReiniciarEstadoEnvioFecha)
        Me.GroupBox2.Controls.Add(Me.btnReiniciarEstadoEnvioEpigrafes)
        Me.GroupBox2.Location = New System.Drawing.Point(524, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 235)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'btnRecalcularCorrectas
        '
        Me.btnRecalcularCorrectas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecalcularCorrectas.Location = New System.Drawing.Point(-2, 138)
        Me.btnRecalcularCorrectas.Name = "btnRecalcularCorrectas"
        Me.btnRecalcularCorrectas.Size = New System.Drawing.Size(102, 40)
        Me.btnRecalcularCorrectas.TabIndex = 20
        Me.btnRecalcularCorrectas.Tag = ""
        Me.btnRecalcularCorrectas.Text = "Recalcular correctas"
        Me.btnRecalcularCorrectas.UseVisualStyleBackColor = True
        Me.btnRecalcularCorrectas.Visible = False
        '
        'btnFacturaHuerfana
        '
        Me.btnFacturaHuerfana.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFacturaHuerfana.Location = New System.Drawing.Point(121, 140)
        Me.btnFacturaHuerfana.Name = "btnFacturaHuerfana"
        Me.btnFacturaHuerfana.Size = New System.Drawing.Size(102, 40)
        Me.btnFacturaHuerfana.TabIndex = 19
        Me.btnFacturaHuerfana.Tag = ""
        Me.btnFacturaHuerfana.Text = "Factura Huérfana"
        Me.btnFacturaHuerfana.UseVisualStyleBackColor = True
        '
        'btnMarcarNoEviado
        '
        Me.btnMarcarNoEviado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarcarNoEviado.Location = New System.Drawing.Point(121, 181)
        Me.btnMarcarNoEviado.Name = "btnMarcarNoEviado"
        Me.btnMarcarNoEviado.Size = New System.Drawing.Size(102, 40)
        Me.btnMarcarNoEviado.TabIndex = 18
        Me.btnMarcarNoEviado.Tag = ""
        Me.btnMarcarNoEviado.Text = "Marcar como NO enviado"
        Me.btnMarcarNoEviado.UseVisualStyleBackColor = True
        '
        'btnReinicioSinLROE
        '
        Me.btnReinicioSinLROE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReinicioSinLROE.Location = New System.Drawing.Point(8, 181)
        Me.btnReinicioSinLROE.Name = "btnReinicioSinLROE"
        Me.btnReinicioSinLROE.Size = New System.Drawing.Size(111, 40)
        Me.btnReinicioSinLROE.TabIndex = 17
        Me.btnReinicioSinLROE.Tag = ""
        Me.btnReinicioSinLROE.Text = "Reiniciar estado ""Sin LROE"""
        Me.btnReinicioSinLROE.UseVisualStyleBackColor = True
        '
        'btnReiniciarErrorEnvioPorCertificado
        '
        Me.btnReiniciarErrorEnvioPorCertificado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReiniciarErrorEnvioPorCertificado.Location = New System.Drawing.Point(8, 99)
        Me.btnReiniciarErrorEnvioPorCertificado.Name = "btnReiniciarErrorEnvioPorCertificado"
        Me.btnReiniciarErrorEnvioPorCertificado.Size = New System.Drawing.Size(216, 40)
        Me.btnReiniciarErrorEnvioPorCertificado.TabIndex = 14
        Me.btnReiniciarErrorEnvioPorCertificado.Text = "Reiniciar errores de envío por certif. caducado o revocado"
        Me.btnReiniciarErrorEnvioPorCertificado.UseVisualStyleBackColor = True
        '
        'btnReiniciarEstadoEnvioFecha
        '
        Me.btnReiniciarEstadoEnvioFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReiniciarEstadoEnvioFecha.Location = New System.Drawing.Point(8, 58)
        Me.btnReiniciarEstadoEnvioFecha.Name = "btnReiniciarEstadoEnvioFecha"
        Me.btnReiniciarEstadoEnvioFecha.Size = New System.Drawing.Size(216, 40)
        Me.btnReiniciarEstadoEnvioFecha.TabIndex = 13
        Me.btnReiniciarEstadoEnvioFecha.Text = "Reiniciar errores de fechas a futuro"
        Me.btnReiniciarEstadoEnvioFecha.UseVisualStyleBackColor = True
        '
        'btnReiniciarEstadoEnvioEpigrafes
        '
        Me.btnReiniciarEstadoEnvioEpigrafes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReiniciarEstadoEnvioEpigrafes.Location = New System.Drawing.Point(8, 17)
        Me.btnReiniciarEstadoEnvioEpigrafes.Name = "btnReiniciarEstadoEnvioEpigrafes"
        Me.btnReiniciarEstadoEnvioEpigrafes.Size = New System.Drawing.Size(216, 40)
        Me.btnReiniciarEstadoEnvioEpigrafes.TabIndex = 11
        Me.btnReiniciarEstadoEnvioEpigrafes.Text = "Reiniciar errores de epígrafes"
        Me.btnReiniciarEstadoEnvioEpigrafes.UseVisualStyleBackColor = True
        '
        'btnImportarXML_Corregido
        '
        Me.btnImportarXML_Corregido.Location = New System.Drawing.Point(8, 94)
        Me.btnImportarXML_Corregido.Name = "btnImportarXML_Corregido"
        Me.btnImportarXML_Corregido.Size = New System.Drawing.Size(216, 51)
        Me.btnImportarXML_Corregido.TabIndex = 14
        Me.btnImportarXML_Corregido.Text = "Importar XML corregido"
        Me.btnImportarXML_Corregido.UseVisualStyleBackColor = True
        '
        'btnExportarXML
        '
        Me.btnExportarXML.Location = New System.Drawing.Point(8, 28)
        Me.btnExportarXML.Name = "btnExportarXML"
        Me.btnExportarXML.Size = New System.Drawing.Size(216, 51)
        Me.btnExportarXML.TabIndex = 12
        Me.btnExportarXML.Text = "Exportar XML"
        Me.btnExportarXML.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnImportarXML_Corregido)
        Me.GroupBox3.Controls.Add(Me.btnExportarXML)
        Me.GroupBox3.Controls.Add(Me.ButtonSalir)
        Me.GroupBox3.Location = New System.Drawing.Point(764, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(234, 235)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        '
        'PanelProcesando
        '
        Me.PanelProcesando.BackColor = System.Drawing.Color.NavajoWhite
        Me.PanelProcesando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelProcesando.Controls.Add(Me.lblProcesando)
        Me.PanelProcesando.Location = New System.Drawing.Point(256, 326)
        Me.PanelProcesando.Name = "PanelProcesando"
        Me.PanelProcesando.Size = New System.Drawing.Size(474, 142)
        Me.PanelProcesando.TabIndex = 16
        '
        'lblProcesando
        '
        Me.lblProcesando.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesando.Location = New System.Drawing.Point(43, 39)
        Me.lblProcesando.Name = "lblProcesando"
        Me.lblProcesando.Size = New System.Drawing.Size(386, 63)
        Me.lblProcesando.TabIndex = 8
        Me.lblProcesando.Text = "Procesando..."
        Me.lblProcesando.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormVisorEnvios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.PanelProcesando)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxParametros)
        Me.Controls.Add(Me.DataGrid)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormVisorEnvios"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONSOLA DE ENVÍOS"
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultadoFirmaEntityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxParametros.ResumeLayout(False)
        Me.GroupBoxParametros.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.PanelProcesando.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents ResultadoFirmaEntityBindingSource As BindingSource
    Friend WithEvents ComboBoxSerie As ComboBox
    Friend WithEvents MonthCalendar1 As MonthCalendar
    Friend WithEvents GroupBoxParametros As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonSalir As Button
    Friend WithEvents Serie As DataGridViewTextBoxColumn
    Friend WithEvents Numero As DataGridViewTextBoxColumn
    Friend WithEvents Fecha As DataGridViewTextBoxColumn
    Friend WithEvents EstadoFacturaWeb As DataGridViewTextBoxColumn
    Friend WithEvents EstadoDescrip As DataGridViewTextBoxColumn
    Friend WithEvents FechaPresentacionWeb As DataGridViewTextBoxColumn
    Friend WithEvents CodigoSeguimientoWeb As DataGridViewTextBoxColumn
    Friend WithEvents MensajeWeb As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnEnvioManual As Button
    Friend WithEvents btnVerSoloPendientes As Button
    Friend WithEvents btnVerSoloErroneos As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnReiniciarEstadoEnvioEpigrafes As Button
    Friend WithEvents btnExportarXML As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents btnReiniciarEstadoEnvioFecha As Button
    Friend WithEvents btnImportarXML_Corregido As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btnReiniciarErrorEnvioPorCertificado As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents btnReinicioCorrectos As Button
    Friend WithEvents btnReinicioErroresEsquema As Button
    Friend WithEvents PanelProcesando As Panel
    Friend WithEvents lblProcesando As Label
    Friend WithEvents btnReiniciaSinLROE As Button
    Friend WithEvents btnReinicioSinLROE As Button
    Friend WithEvents btnMarcarNoEviado As Button
    Friend WithEvents btnFacturaHuerfana As Button
    Friend WithEvents btnRecalcularCorrectas As Button
End Class
