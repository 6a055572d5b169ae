<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockCheckHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.WarehouseSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ViewButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FileListBox = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ViewButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 493)
        Me.PanelPie.Size = New System.Drawing.Size(611, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(611, 562)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.StartDateLabel)
        Me.GroupBox1.Controls.Add(Me.StartDateEditor)
        Me.GroupBox1.Controls.Add(Me.WarehouseSearchButton)
        Me.GroupBox1.Controls.Add(Me.WarehouseNameLabel)
        Me.GroupBox1.Controls.Add(Me.WarehouseCodeEditor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(583, 119)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance43
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(437, 65)
        Me.LoadButton.Name = "CmdCargar"
        Me.LoadButton.PressedAppearance = Appearance43
        Me.LoadButton.Size = New System.Drawing.Size(139, 35)
        Me.LoadButton.TabIndex = 436
        Me.LoadButton.Text = "CARGAR"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 435
        Me.Label2.Text = "Fecha final"
        '
        'EndDateEditor
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance11
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha2
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndDateEditor.Location = New System.Drawing.Point(115, 78)
        Me.EndDateEditor.Name = "DTFechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(103, 22)
        Me.EndDateEditor.TabIndex = 434
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(9, 54)
        Me.StartDateLabel.Name = "Label9"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 433
        Me.StartDateLabel.Text = "Fecha inicial"
        '
        'StartDateEditor
        '
        Appearance81.BackColor = System.Drawing.Color.White
        Appearance81.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance81
        Me.StartDateEditor.DataFilter = ZFiltroGridFecha3
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartDateEditor.Location = New System.Drawing.Point(115, 50)
        Me.StartDateEditor.Name = "DTFechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(103, 22)
        Me.StartDateEditor.TabIndex = 432
        '
        'WarehouseSearchButton
        '
        Me.WarehouseSearchButton.CausesValidation = False
        Me.WarehouseSearchButton.Cfg01_ControlEnlace = Nothing
        Me.WarehouseSearchButton.Cfg02_TablaSQL = Nothing
        Me.WarehouseSearchButton.Cfg03_ColumnasSQL = "*"
        Me.WarehouseSearchButton.Cfg04_WhereSQL = ""
        Me.WarehouseSearchButton.Cfg05_OrderBySQL = ""
        Me.WarehouseSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseSearchButton.Location = New System.Drawing.Point(194, 18)
        Me.WarehouseSearchButton.Name = "AlmaBuscar1"
        Me.WarehouseSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.WarehouseSearchButton.TabIndex = 403
        Me.WarehouseSearchButton.TabStop = False
        Me.WarehouseSearchButton.Text = "..."
        Me.WarehouseSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton.UseVisualStyleBackColor = True
        '
        'WarehouseNameLabel
        '
        Me.WarehouseNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseNameLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseNameLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseNameLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseNameLabel.Location = New System.Drawing.Point(225, 18)
        Me.WarehouseNameLabel.Name = "CAAlma1"
        Me.WarehouseNameLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.WarehouseNameLabel.Size = New System.Drawing.Size(351, 22)
        Me.WarehouseNameLabel.TabIndex = 2
        Me.WarehouseNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WarehouseNameLabel.UseMnemonic = False
        '
        'WarehouseCodeEditor
        '
        Me.WarehouseCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseCodeEditor.Location = New System.Drawing.Point(116, 18)
        Me.WarehouseCodeEditor.Name = "AlmacenCarga"
        Me.WarehouseCodeEditor.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseCodeEditor.TabIndex = 0
        Me.WarehouseCodeEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Almacén"
        '
        'ViewButton
        '
        Me.ViewButton.Appearance = Appearance44
        Me.ViewButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewButton.ConHover = True
        Me.ViewButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.VistaPrevia
        Me.ViewButton.Image = Nothing
        Me.ViewButton.Location = New System.Drawing.Point(458, 11)
        Me.ViewButton.Name = "cmdVisualizar"
        Me.ViewButton.PressedAppearance = Appearance44
        Me.ViewButton.Size = New System.Drawing.Size(140, 45)
        Me.ViewButton.TabIndex = 2
        Me.ViewButton.Text = "VISUALIZAR"
        Me.ViewButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance10
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 11)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.PressedAppearance = Appearance10
        Me.ExitButton.Size = New System.Drawing.Size(140, 45)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FileListBox
        '
        Me.FileListBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileListBox.FormattingEnabled = True
        Me.FileListBox.ItemHeight = 19
        Me.FileListBox.Location = New System.Drawing.Point(8, 128)
        Me.FileListBox.Name = "ListaFicheros"
        Me.FileListBox.Size = New System.Drawing.Size(582, 346)
        Me.FileListBox.TabIndex = 69
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.FileListBox)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(596, 481)
        Me.Panel1.TabIndex = 437
        '
        'FormComprobacionStockVisualizar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 562)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormComprobacionStockVisualizar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "VISUALIZACIÓN HISTÓRICO DE COMPROBACIÓN DE STOCK"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents WarehouseSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ViewButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FileListBox As ListBox
    Friend WithEvents Panel1 As Panel
End Class
