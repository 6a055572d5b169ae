<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVisorBloqueos
    Inherits System.Windows.Forms.Form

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
        Me.BloqueosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBloqueos = New SvrWCF.DsBloqueos()
        Me.BloqueosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsBroadcast = New SvrWCF.DsBroadcast()
        Me.SuscripcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuscripcionesDataGridView = New System.Windows.Forms.DataGridView()
        Me.CadenasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CadenasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.BloqueosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBloqueos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BloqueosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBroadcast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuscripcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuscripcionesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CadenasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CadenasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BloqueosBindingSource
        '
        Me.BloqueosBindingSource.DataMember = "Bloqueos"
        Me.BloqueosBindingSource.DataSource = Me.DsBloqueos
        '
        'DsBloqueos
        '
        Me.DsBloqueos.DataSetName = "DsBloqueos"
        Me.DsBloqueos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BloqueosDataGridView
        '
        Me.BloqueosDataGridView.AllowUserToAddRows = False
        Me.BloqueosDataGridView.AllowUserToDeleteRows = False
        Me.BloqueosDataGridView.AutoGenerateColumns = False
        Me.BloqueosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BloqueosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.BloqueosDataGridView.DataSource = Me.BloqueosBindingSource
        Me.BloqueosDataGridView.GridColor = System.Drawing.Color.White
        Me.BloqueosDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.BloqueosDataGridView.MultiSelect = False
        Me.BloqueosDataGridView.Name = "BloqueosDataGridView"
        Me.BloqueosDataGridView.ReadOnly = True
        Me.BloqueosDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.BloqueosDataGridView.Size = New System.Drawing.Size(818, 483)
        Me.BloqueosDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Id_maquina"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id_maquina"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Id_aplicacion"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Id_aplicacion"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cad_Blo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cad_Blo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Cad_Blo_Des"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Cad_Blo_Des"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DsBroadcast
        '
        Me.DsBroadcast.DataSetName = "DsBroadcast"
        Me.DsBroadcast.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SuscripcionesBindingSource
        '
        Me.SuscripcionesBindingSource.DataMember = "Suscripciones"
        Me.SuscripcionesBindingSource.DataSource = Me.DsBroadcast
        '
        'SuscripcionesDataGridView
        '
        Me.SuscripcionesDataGridView.AllowUserToAddRows = False
        Me.SuscripcionesDataGridView.AllowUserToDeleteRows = False
        Me.SuscripcionesDataGridView.AutoGenerateColumns = False
        Me.SuscripcionesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SuscripcionesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.SuscripcionesDataGridView.DataSource = Me.SuscripcionesBindingSource
        Me.SuscripcionesDataGridView.Location = New System.Drawing.Point(851, 12)
        Me.SuscripcionesDataGridView.Name = "SuscripcionesDataGridView"
        Me.SuscripcionesDataGridView.Size = New System.Drawing.Size(299, 230)
        Me.SuscripcionesDataGridView.TabIndex = 1
        '
        'CadenasBindingSource
        '
        Me.CadenasBindingSource.DataMember = "Cadenas"
        Me.CadenasBindingSource.DataSource = Me.DsBroadcast
        '
        'CadenasDataGridView
        '
        Me.CadenasDataGridView.AllowUserToAddRows = False
        Me.CadenasDataGridView.AllowUserToDeleteRows = False
        Me.CadenasDataGridView.AutoGenerateColumns = False
        Me.CadenasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CadenasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.CadenasDataGridView.DataSource = Me.CadenasBindingSource
        Me.CadenasDataGridView.Location = New System.Drawing.Point(851, 267)
        Me.CadenasDataGridView.Name = "CadenasDataGridView"
        Me.CadenasDataGridView.Size = New System.Drawing.Size(450, 228)
        Me.CadenasDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CadenaSuscripcion"
        Me.DataGridViewTextBoxColumn5.HeaderText = "CadenaSuscripcion"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NumeroDeSuscritos"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Suscritos"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Fecha"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 62
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Cadena"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Cadena"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'FormVisorBloqueos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1321, 515)
        Me.Controls.Add(Me.CadenasDataGridView)
        Me.Controls.Add(Me.SuscripcionesDataGridView)
        Me.Controls.Add(Me.BloqueosDataGridView)
        Me.Name = "FormVisorBloqueos"
        Me.ShowIcon = False
        Me.Text = "Visor Bloqueos"
        CType(Me.BloqueosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBloqueos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BloqueosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBroadcast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuscripcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuscripcionesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CadenasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CadenasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BloqueosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsBloqueos As SvrWCF.DsBloqueos
    Friend WithEvents BloqueosDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsBroadcast As SvrWCF.DsBroadcast
    Friend WithEvents SuscripcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SuscripcionesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CadenasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CadenasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
