<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BulkOrderTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TypeOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents SearchReasonButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchEntryWarehouseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchExitWarehouseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ReasonLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EntryWarehouseLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ExitWarehouseLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Motivo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EntryWarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ExitWarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CancelOrderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptOrderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OrderDateLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha48 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TerminalLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.OrderDateLabel = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoEditorFecha()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.TypeOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.SearchReasonButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchEntryWarehouseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchExitWarehouseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ReasonLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.EntryWarehouseLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ExitWarehouseLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Motivo = New CapaUtil.TellaNoEditorNumerico()
        Me.EntryWarehouseEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ExitWarehouseEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CancelOrderButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptOrderButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryWarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExitWarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelOrderButton)
        Me.PanelPie.Controls.Add(Me.AcceptOrderButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 301)
        Me.PanelPie.Size = New System.Drawing.Size(693, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(693, 370)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TerminalLabel)
        Me.GroupBox2.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox2.Controls.Add(Me.OrderDateLabel)
        Me.GroupBox2.Controls.Add(Me.Fecha)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TerminalEditor)
        Me.GroupBox2.Controls.Add(Me.TypeOptionSet)
        Me.GroupBox2.Controls.Add(Me.SearchReasonButton)
        Me.GroupBox2.Controls.Add(Me.SearchEntryWarehouseButton)
        Me.GroupBox2.Controls.Add(Me.SearchExitWarehouseButton)
        Me.GroupBox2.Controls.Add(Me.ReasonLabel)
        Me.GroupBox2.Controls.Add(Me.EntryWarehouseLabel)
        Me.GroupBox2.Controls.Add(Me.ExitWarehouseLabel)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Motivo)
        Me.GroupBox2.Controls.Add(Me.EntryWarehouseEditor)
        Me.GroupBox2.Controls.Add(Me.ExitWarehouseEditor)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(664, 277)
        Me.GroupBox2.TabIndex = 98
        Me.GroupBox2.TabStop = False
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TerminalLabel.Location = New System.Drawing.Point(301, 30)
        Me.TerminalLabel.Name = "CATerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(329, 20)
        Me.TerminalLabel.TabIndex = 433
        Me.TerminalLabel.UseMnemonic = False
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(265, 30)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(30, 20)
        Me.BuscarTerminal.TabIndex = 432
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'OrderDateLabel
        '
        Me.OrderDateLabel.AutoSize = True
        Me.OrderDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDateLabel.Location = New System.Drawing.Point(17, 68)
        Me.OrderDateLabel.Name = "Label6"
        Me.OrderDateLabel.Size = New System.Drawing.Size(83, 15)
        Me.OrderDateLabel.TabIndex = 431
        Me.OrderDateLabel.Text = "Fecha Pedido"
        '
        'Fecha
        '
        Appearance110.BackColor = System.Drawing.Color.White
        Appearance110.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha.Appearance = Appearance110
        Me.Fecha.DataFilter = zFiltroGridFecha48
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Fecha.Location = New System.Drawing.Point(157, 62)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(99, 22)
        Me.Fecha.TabIndex = 430
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 429
        Me.Label4.Text = "Terminal"
        '
        'TerminalEditor
        '
        Me.TerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TerminalEditor.Location = New System.Drawing.Point(157, 30)
        Me.TerminalEditor.Name = "Term"
        Me.TerminalEditor.Size = New System.Drawing.Size(81, 22)
        Me.TerminalEditor.TabIndex = 428
        Me.TerminalEditor.Value = Nothing
        '
        'TypeOptionSet
        '
        Appearance107.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TypeOptionSet.Appearance = Appearance107
        Me.TypeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.TypeOptionSet.BloquearEdicion = False
        Me.TypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOptionSet.ItemAppearance = Appearance111
        Appearance113.FontData.BoldAsString = "True"
        Appearance113.FontData.ItalicAsString = "False"
        Appearance113.FontData.Name = "Arial"
        Appearance113.FontData.SizeInPoints = 9.0!
        ValueListItem29.Appearance = Appearance113
        ValueListItem29.DataValue = 1
        ValueListItem29.DisplayText = "Por Uds. Pedidas"
        Appearance114.FontData.BoldAsString = "True"
        Appearance114.FontData.Name = "Arial"
        Appearance114.FontData.SizeInPoints = 9.0!
        ValueListItem30.Appearance = Appearance114
        ValueListItem30.DataValue = 2
        ValueListItem30.DisplayText = "Por Uds. Enviadas"
        Me.TypeOptionSet.Items.Add(ValueListItem29)
        Me.TypeOptionSet.Items.Add(ValueListItem30)
        Me.TypeOptionSet.ItemSpacingVertical = 10
        Me.TypeOptionSet.Location = New System.Drawing.Point(157, 202)
        Me.TypeOptionSet.Name = "Tipo"
        Me.TypeOptionSet.Size = New System.Drawing.Size(152, 50)
        Me.TypeOptionSet.TabIndex = 427
        '
        'SearchReasonButton
        '
        Me.SearchReasonButton.CausesValidation = False
        Me.SearchReasonButton.Cfg01_ControlEnlace = Nothing
        Me.SearchReasonButton.Cfg02_TablaSQL = Nothing
        Me.SearchReasonButton.Cfg03_ColumnasSQL = "*"
        Me.SearchReasonButton.Cfg04_WhereSQL = ""
        Me.SearchReasonButton.Cfg05_OrderBySQL = ""
        Me.SearchReasonButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchReasonButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchReasonButton.Location = New System.Drawing.Point(265, 159)
        Me.SearchReasonButton.Name = "BuscarMotivo"
        Me.SearchReasonButton.Size = New System.Drawing.Size(30, 20)
        Me.SearchReasonButton.TabIndex = 426
        Me.SearchReasonButton.TabStop = False
        Me.SearchReasonButton.Text = "..."
        Me.SearchReasonButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchReasonButton.UseVisualStyleBackColor = True
        '
        'SearchEntryWarehouseButton
        '
        Me.SearchEntryWarehouseButton.CausesValidation = False
        Me.SearchEntryWarehouseButton.Cfg01_ControlEnlace = Nothing
        Me.SearchEntryWarehouseButton.Cfg02_TablaSQL = Nothing
        Me.SearchEntryWarehouseButton.Cfg03_ColumnasSQL = "*"
        Me.SearchEntryWarehouseButton.Cfg04_WhereSQL = ""
        Me.SearchEntryWarehouseButton.Cfg05_OrderBySQL = ""
        Me.SearchEntryWarehouseButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchEntryWarehouseButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEntryWarehouseButton.Location = New System.Drawing.Point(265, 132)
        Me.SearchEntryWarehouseButton.Name = "BuscarAlmaEnt"
        Me.SearchEntryWarehouseButton.Size = New System.Drawing.Size(30, 20)
        Me.SearchEntryWarehouseButton.TabIndex = 425
        Me.SearchEntryWarehouseButton.TabStop = False
        Me.SearchEntryWarehouseButton.Text = "..."
        Me.SearchEntryWarehouseButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchEntryWarehouseButton.UseVisualStyleBackColor = True
        '
        'SearchExitWarehouseButton
        '
        Me.SearchExitWarehouseButton.CausesValidation = False
        Me.SearchExitWarehouseButton.Cfg01_ControlEnlace = Nothing
        Me.SearchExitWarehouseButton.Cfg02_TablaSQL = Nothing
        Me.SearchExitWarehouseButton.Cfg03_ColumnasSQL = "*"
        Me.SearchExitWarehouseButton.Cfg04_WhereSQL = ""
        Me.SearchExitWarehouseButton.Cfg05_OrderBySQL = ""
        Me.SearchExitWarehouseButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchExitWarehouseButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchExitWarehouseButton.Location = New System.Drawing.Point(265, 105)
        Me.SearchExitWarehouseButton.Name = "BuscarAlmaSal"
        Me.SearchExitWarehouseButton.Size = New System.Drawing.Size(30, 20)
        Me.SearchExitWarehouseButton.TabIndex = 424
        Me.SearchExitWarehouseButton.TabStop = False
        Me.SearchExitWarehouseButton.Text = "..."
        Me.SearchExitWarehouseButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchExitWarehouseButton.UseVisualStyleBackColor = True
        '
        'ReasonLabel
        '
        Me.ReasonLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReasonLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReasonLabel.Cfg01_ControlEnlace = Nothing
        Me.ReasonLabel.cfg02_TablaLectura = Nothing
        Me.ReasonLabel.cfg03_ColumnaLectura = Nothing
        Me.ReasonLabel.cfg04_ColumnaMostrar = Nothing
        Me.ReasonLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ReasonLabel.Location = New System.Drawing.Point(301, 158)
        Me.ReasonLabel.Name = "CAMotivo"
        Me.ReasonLabel.Size = New System.Drawing.Size(329, 20)
        Me.ReasonLabel.TabIndex = 423
        Me.ReasonLabel.UseMnemonic = False
        '
        'EntryWarehouseLabel
        '
        Me.EntryWarehouseLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntryWarehouseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntryWarehouseLabel.Cfg01_ControlEnlace = Nothing
        Me.EntryWarehouseLabel.cfg02_TablaLectura = Nothing
        Me.EntryWarehouseLabel.cfg03_ColumnaLectura = Nothing
        Me.EntryWarehouseLabel.cfg04_ColumnaMostrar = Nothing
        Me.EntryWarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EntryWarehouseLabel.Location = New System.Drawing.Point(301, 131)
        Me.EntryWarehouseLabel.Name = "CAAlmaEnt"
        Me.EntryWarehouseLabel.Size = New System.Drawing.Size(329, 20)
        Me.EntryWarehouseLabel.TabIndex = 422
        Me.EntryWarehouseLabel.UseMnemonic = False
        '
        'ExitWarehouseLabel
        '
        Me.ExitWarehouseLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExitWarehouseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitWarehouseLabel.Cfg01_ControlEnlace = Nothing
        Me.ExitWarehouseLabel.cfg02_TablaLectura = Nothing
        Me.ExitWarehouseLabel.cfg03_ColumnaLectura = Nothing
        Me.ExitWarehouseLabel.cfg04_ColumnaMostrar = Nothing
        Me.ExitWarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ExitWarehouseLabel.Location = New System.Drawing.Point(301, 104)
        Me.ExitWarehouseLabel.Name = "CAAlmaSal"
        Me.ExitWarehouseLabel.Size = New System.Drawing.Size(329, 20)
        Me.ExitWarehouseLabel.TabIndex = 421
        Me.ExitWarehouseLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Motivo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Almacén Entrada"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Almacén Salida"
        '
        'Motivo
        '
        Me.Motivo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Motivo.Location = New System.Drawing.Point(157, 158)
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(42, 22)
        Me.Motivo.TabIndex = 3
        Me.Motivo.Value = Nothing
        '
        'EntryWarehouseEditor
        '
        Me.EntryWarehouseEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EntryWarehouseEditor.Location = New System.Drawing.Point(157, 131)
        Me.EntryWarehouseEditor.Name = "AlmaEnt"
        Me.EntryWarehouseEditor.Size = New System.Drawing.Size(81, 22)
        Me.EntryWarehouseEditor.TabIndex = 1
        Me.EntryWarehouseEditor.Value = Nothing
        '
        'ExitWarehouseEditor
        '
        Me.ExitWarehouseEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ExitWarehouseEditor.Location = New System.Drawing.Point(157, 104)
        Me.ExitWarehouseEditor.Name = "AlmaSal"
        Me.ExitWarehouseEditor.Size = New System.Drawing.Size(81, 22)
        Me.ExitWarehouseEditor.TabIndex = 0
        Me.ExitWarehouseEditor.Value = Nothing
        '
        'CancelOrderButton
        '
        Me.CancelOrderButton.Appearance = Appearance123
        Me.CancelOrderButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelOrderButton.ConHover = True
        Me.CancelOrderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelOrderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelOrderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cruz
        Me.CancelOrderButton.Image = Nothing
        Me.CancelOrderButton.Location = New System.Drawing.Point(19, 14)
        Me.CancelOrderButton.Name = "btnCancelar"
        Me.CancelOrderButton.PressedAppearance = Appearance123
        Me.CancelOrderButton.Size = New System.Drawing.Size(154, 38)
        Me.CancelOrderButton.TabIndex = 1
        Me.CancelOrderButton.Text = "CANCELAR"
        Me.CancelOrderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelOrderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptOrderButton
        '
        Me.AcceptOrderButton.Appearance = Appearance122
        Me.AcceptOrderButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptOrderButton.ConHover = True
        Me.AcceptOrderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptOrderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptOrderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptOrderButton.Image = Nothing
        Me.AcceptOrderButton.Location = New System.Drawing.Point(518, 14)
        Me.AcceptOrderButton.Name = "btnAceptar"
        Me.AcceptOrderButton.PressedAppearance = Appearance122
        Me.AcceptOrderButton.Size = New System.Drawing.Size(154, 38)
        Me.AcceptOrderButton.TabIndex = 0
        Me.AcceptOrderButton.Text = "ACEPTAR"
        Me.AcceptOrderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptOrderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 288)
        Me.Panel1.TabIndex = 99
        '
        'FormTraspasoMasivoPedCentral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 370)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoMasivoPedCentral"
        Me.Text = "TRASPASO MASIVO DE PEDIDOS A CENTRAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryWarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExitWarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
