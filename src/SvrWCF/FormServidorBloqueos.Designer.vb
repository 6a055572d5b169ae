<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormServidorBloqueos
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
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBloqueos = New DsBloqueos()
        Me.lbl_ip = New System.Windows.Forms.Label()
        Me.btn_salir = New System.Windows.Forms.Button()
        Me.btn_ocultar = New System.Windows.Forms.Button()
        Me.btn_desbloquear = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.menu_wcf = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OcultarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnEspia = New System.Windows.Forms.Button()
        Me.UsuariosDataGridView = New System.Windows.Forms.DataGridView()
        Me.gridDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridIdMaquina = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridIdAplicacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridIdLicencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBloqueos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu_wcf.SuspendLayout()
        CType(Me.UsuariosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "Usuarios"
        Me.UsuariosBindingSource.DataSource = Me.DsBloqueos
        '
        'DsBloqueos
        '
        Me.DsBloqueos.DataSetName = "DsBloqueos"
        Me.DsBloqueos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lbl_ip
        '
        Me.lbl_ip.AutoSize = True
        Me.lbl_ip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_ip.Location = New System.Drawing.Point(86, 11)
        Me.lbl_ip.Name = "lbl_ip"
        Me.lbl_ip.Size = New System.Drawing.Size(163, 13)
        Me.lbl_ip.TabIndex = 8
        Me.lbl_ip.Text = "SERVIDOR DE BLOQUEOS"
        '
        'btn_salir
        '
        Me.btn_salir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_salir.Location = New System.Drawing.Point(257, 10)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.Size = New System.Drawing.Size(63, 33)
        Me.btn_salir.TabIndex = 9
        Me.btn_salir.Text = "Salir"
        Me.btn_salir.UseVisualStyleBackColor = True
        '
        'btn_ocultar
        '
        Me.btn_ocultar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ocultar.Location = New System.Drawing.Point(186, 10)
        Me.btn_ocultar.Name = "btn_ocultar"
        Me.btn_ocultar.Size = New System.Drawing.Size(60, 33)
        Me.btn_ocultar.TabIndex = 10
        Me.btn_ocultar.Text = "Ocultar"
        Me.btn_ocultar.UseVisualStyleBackColor = True
        '
        'btn_desbloquear
        '
        Me.btn_desbloquear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_desbloquear.Location = New System.Drawing.Point(15, 10)
        Me.btn_desbloquear.Name = "btn_desbloquear"
        Me.btn_desbloquear.Size = New System.Drawing.Size(160, 33)
        Me.btn_desbloquear.TabIndex = 11
        Me.btn_desbloquear.Text = "Desbloquear"
        Me.btn_desbloquear.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "Servidor SvrWCF"
        Me.NotifyIcon1.Visible = True
        '
        'menu_wcf
        '
        Me.menu_wcf.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OcultarToolStripMenuItem, Me.ToolStripMenuItem1, Me.CerrarToolStripMenuItem})
        Me.menu_wcf.Name = "ContextMenuStrip1"
        Me.menu_wcf.Size = New System.Drawing.Size(166, 54)
        '
        'OcultarToolStripMenuItem
        '
        Me.OcultarToolStripMenuItem.Name = "OcultarToolStripMenuItem"
        Me.OcultarToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.OcultarToolStripMenuItem.Text = "&Mostrar / Ocultar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(162, 6)
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CerrarToolStripMenuItem.Text = "C&errar"
        '
        'btnEspia
        '
        Me.btnEspia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEspia.Location = New System.Drawing.Point(265, 4)
        Me.btnEspia.Name = "btnEspia"
        Me.btnEspia.Size = New System.Drawing.Size(64, 25)
        Me.btnEspia.TabIndex = 12
        Me.btnEspia.Text = "VisorBlo"
        Me.btnEspia.UseVisualStyleBackColor = True
        '
        'UsuariosDataGridView
        '
        Me.UsuariosDataGridView.AllowUserToAddRows = False
        Me.UsuariosDataGridView.AllowUserToDeleteRows = False
        Me.UsuariosDataGridView.AllowUserToResizeColumns = False
        Me.UsuariosDataGridView.AllowUserToResizeRows = False
        Me.UsuariosDataGridView.AutoGenerateColumns = False
        Me.UsuariosDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.UsuariosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.UsuariosDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.UsuariosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.UsuariosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.gridDescripcion, Me.GridIdMaquina, Me.GridIdAplicacion, Me.GridIdLicencia})
        Me.UsuariosDataGridView.DataSource = Me.UsuariosBindingSource
        Me.UsuariosDataGridView.Location = New System.Drawing.Point(3, 35)
        Me.UsuariosDataGridView.Name = "UsuariosDataGridView"
        Me.UsuariosDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.UsuariosDataGridView.RowTemplate.ReadOnly = True
        Me.UsuariosDataGridView.ShowCellErrors = False
        Me.UsuariosDataGridView.ShowRowErrors = False
        Me.UsuariosDataGridView.Size = New System.Drawing.Size(326, 178)
        Me.UsuariosDataGridView.TabIndex = 12
        '
        'gridDescripcion
        '
        Me.gridDescripcion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.gridDescripcion.DataPropertyName = "Desc_licencia"
        Me.gridDescripcion.DividerWidth = 1
        Me.gridDescripcion.HeaderText = "Descripción"
        Me.gridDescripcion.Name = "gridDescripcion"
        '
        'GridIdMaquina
        '
        Me.GridIdMaquina.DataPropertyName = "Id_maquina"
        Me.GridIdMaquina.HeaderText = "Id_maquina"
        Me.GridIdMaquina.Name = "GridIdMaquina"
        Me.GridIdMaquina.Visible = False
        '
        'GridIdAplicacion
        '
        Me.GridIdAplicacion.DataPropertyName = "Id_aplicacion"
        Me.GridIdAplicacion.HeaderText = "Id_aplicacion"
        Me.GridIdAplicacion.Name = "GridIdAplicacion"
        Me.GridIdAplicacion.Visible = False
        '
        'GridIdLicencia
        '
        Me.GridIdLicencia.DataPropertyName = "Id_licencia"
        Me.GridIdLicencia.HeaderText = "Id_licencia"
        Me.GridIdLicencia.Name = "GridIdLicencia"
        Me.GridIdLicencia.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.lbl_ip)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(335, 32)
        Me.Panel1.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.btn_desbloquear)
        Me.Panel2.Controls.Add(Me.btn_salir)
        Me.Panel2.Controls.Add(Me.btn_ocultar)
        Me.Panel2.Location = New System.Drawing.Point(0, 219)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(335, 53)
        Me.Panel2.TabIndex = 14
        '
        'FormServidorBloqueos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(332, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.UsuariosDataGridView)
        Me.Controls.Add(Me.btnEspia)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormServidorBloqueos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servidor de Bloqueos (SVRWCF)"
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBloqueos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu_wcf.ResumeLayout(False)
        CType(Me.UsuariosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbl_ip As System.Windows.Forms.Label
    Friend WithEvents btn_salir As System.Windows.Forms.Button
    Friend WithEvents btn_ocultar As System.Windows.Forms.Button
    Friend WithEvents btn_desbloquear As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents menu_wcf As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OcultarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CerrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnEspia As System.Windows.Forms.Button
    Friend WithEvents DsBloqueos As SvrWCF.DsBloqueos
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents gridDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridIdMaquina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridIdAplicacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridIdLicencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
