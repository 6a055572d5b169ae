<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WarehouseTransferForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''Nota: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ''Se puede modificar usando el Diseñador de Windows Forms.  
    ''No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ApOpSet1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CopyCheck = New CapaUtil.TellaNoEditorCheck()
        Me.TypeOption = New CapaUtil.TellaNoEditorOption()
        Me.BrowseReasonButton = New CapaUtil.TellaNoBotonBuscador()
        Me.BrowseWarehouseInButton = New CapaUtil.TellaNoBotonBuscador()
        Me.BrowseWarehouseOutButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ReasonLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseInLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseOutLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Motivo = New CapaUtil.TellaNoEditorNumerico()
        Me.WarehouseInEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.WarehouseOutEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseInEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseOutEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 195)
        Me.PanelPie.Size = New System.Drawing.Size(667, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(667, 264)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CopyCheck)
        Me.GroupBox2.Controls.Add(Me.TypeOption)
        Me.GroupBox2.Controls.Add(Me.BrowseReasonButton)
        Me.GroupBox2.Controls.Add(Me.BrowseWarehouseInButton)
        Me.GroupBox2.Controls.Add(Me.BrowseWarehouseOutButton)
        Me.GroupBox2.Controls.Add(Me.ReasonLabel)
        Me.GroupBox2.Controls.Add(Me.WarehouseInLabel)
        Me.GroupBox2.Controls.Add(Me.WarehouseOutLabel)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Motivo)
        Me.GroupBox2.Controls.Add(Me.WarehouseInEditor)
        Me.GroupBox2.Controls.Add(Me.WarehouseOutEditor)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(635, 169)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        '
        'chkCopiar
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.CopyCheck.Appearance = Appearance11
        Me.CopyCheck.BackColor = System.Drawing.Color.Transparent
        Me.CopyCheck.BitAsociado = 0
        Me.CopyCheck.BloquearEdicion = False
        Me.CopyCheck.Location = New System.Drawing.Point(299, 111)
        Me.CopyCheck.Name = "chkCopiar"
        Me.CopyCheck.Size = New System.Drawing.Size(253, 31)
        Me.CopyCheck.TabIndex = 428
        Me.CopyCheck.Text = "Copiar Uds. Pedidas a Uds. Enviadas"
        Me.CopyCheck.Visible = False
        '
        'Tipo
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TypeOption.Appearance = Appearance8
        Me.TypeOption.BackColor = System.Drawing.Color.Transparent
        Me.TypeOption.BloquearEdicion = False
        Me.TypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOption.ItemAppearance = ApOpSet1
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.ItalicAsString = "False"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance14
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Por Uds. Pedidas"
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance15
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Por Uds. Enviadas"
        Me.TypeOption.Items.Add(ValueListItem1)
        Me.TypeOption.Items.Add(ValueListItem2)
        Me.TypeOption.ItemSpacingVertical = 10
        Me.TypeOption.Location = New System.Drawing.Point(127, 114)
        Me.TypeOption.Name = "Tipo"
        Me.TypeOption.Size = New System.Drawing.Size(152, 50)
        Me.TypeOption.TabIndex = 427
        '
        'BuscarMotivo
        '
        Me.BrowseReasonButton.CausesValidation = False
        Me.BrowseReasonButton.Cfg01_ControlEnlace = Nothing
        Me.BrowseReasonButton.Cfg02_TablaSQL = Nothing
        Me.BrowseReasonButton.Cfg03_ColumnasSQL = "*"
        Me.BrowseReasonButton.Cfg04_WhereSQL = ""
        Me.BrowseReasonButton.Cfg05_OrderBySQL = ""
        Me.BrowseReasonButton.Cfg06_Enlazado_A_Clave = False
        Me.BrowseReasonButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseReasonButton.Location = New System.Drawing.Point(263, 73)
        Me.BrowseReasonButton.Name = "BuscarMotivo"
        Me.BrowseReasonButton.Size = New System.Drawing.Size(30, 22)
        Me.BrowseReasonButton.TabIndex = 426
        Me.BrowseReasonButton.TabStop = False
        Me.BrowseReasonButton.Text = "..."
        Me.BrowseReasonButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BrowseReasonButton.UseVisualStyleBackColor = True
        '
        'BuscarAlmaEnt
        '
        Me.BrowseWarehouseInButton.CausesValidation = False
        Me.BrowseWarehouseInButton.Cfg01_ControlEnlace = Nothing
        Me.BrowseWarehouseInButton.Cfg02_TablaSQL = Nothing
        Me.BrowseWarehouseInButton.Cfg03_ColumnasSQL = "*"
        Me.BrowseWarehouseInButton.Cfg04_WhereSQL = ""
        Me.BrowseWarehouseInButton.Cfg05_OrderBySQL = ""
        Me.BrowseWarehouseInButton.Cfg06_Enlazado_A_Clave = False
        Me.BrowseWarehouseInButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseWarehouseInButton.Location = New System.Drawing.Point(263, 46)
        Me.BrowseWarehouseInButton.Name = "BuscarAlmaEnt"
        Me.BrowseWarehouseInButton.Size = New System.Drawing.Size(30, 22)
        Me.BrowseWarehouseInButton.TabIndex = 425
        Me.BrowseWarehouseInButton.TabStop = False
        Me.BrowseWarehouseInButton.Text = "..."
        Me.BrowseWarehouseInButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BrowseWarehouseInButton.UseVisualStyleBackColor = True
        '
        'BuscarAlmaSal
        '
        Me.BrowseWarehouseOutButton.CausesValidation = False
        Me.BrowseWarehouseOutButton.Cfg01_ControlEnlace = Nothing
        Me.BrowseWarehouseOutButton.Cfg02_TablaSQL = Nothing
        Me.BrowseWarehouseOutButton.Cfg03_ColumnasSQL = "*"
        Me.BrowseWarehouseOutButton.Cfg04_WhereSQL = ""
        Me.BrowseWarehouseOutButton.Cfg05_OrderBySQL = ""
        Me.BrowseWarehouseOutButton.Cfg06_Enlazado_A_Clave = False
        Me.BrowseWarehouseOutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseWarehouseOutButton.Location = New System.Drawing.Point(263, 19)
        Me.BrowseWarehouseOutButton.Name = "BuscarAlmaSal"
        Me.BrowseWarehouseOutButton.Size = New System.Drawing.Size(30, 22)
        Me.BrowseWarehouseOutButton.TabIndex = 424
        Me.BrowseWarehouseOutButton.TabStop = False
        Me.BrowseWarehouseOutButton.Text = "..."
        Me.BrowseWarehouseOutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BrowseWarehouseOutButton.UseVisualStyleBackColor = True
        '
        'CAMotivo
        '
        Me.ReasonLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReasonLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReasonLabel.Cfg01_ControlEnlace = Nothing
        Me.ReasonLabel.cfg02_TablaLectura = Nothing
        Me.ReasonLabel.cfg03_ColumnaLectura = Nothing
        Me.ReasonLabel.cfg04_ColumnaMostrar = Nothing
        Me.ReasonLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ReasonLabel.Location = New System.Drawing.Point(299, 73)
        Me.ReasonLabel.Name = "CAMotivo"
        Me.ReasonLabel.Size = New System.Drawing.Size(329, 22)
        Me.ReasonLabel.TabIndex = 423
        Me.ReasonLabel.UseMnemonic = False
        '
        'CAAlmaEnt
        '
        Me.WarehouseInLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseInLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseInLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseInLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseInLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseInLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseInLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseInLabel.Location = New System.Drawing.Point(299, 46)
        Me.WarehouseInLabel.Name = "CAAlmaEnt"
        Me.WarehouseInLabel.Size = New System.Drawing.Size(329, 22)
        Me.WarehouseInLabel.TabIndex = 422
        Me.WarehouseInLabel.UseMnemonic = False
        '
        'CAAlmaSal
        '
        Me.WarehouseOutLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseOutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseOutLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseOutLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseOutLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseOutLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseOutLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseOutLabel.Location = New System.Drawing.Point(299, 19)
        Me.WarehouseOutLabel.Name = "CAAlmaSal"
        Me.WarehouseOutLabel.Size = New System.Drawing.Size(329, 22)
        Me.WarehouseOutLabel.TabIndex = 421
        Me.WarehouseOutLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Motivo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Almacén Entrada"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Almacén Salida"
        '
        'Motivo
        '
        Me.Motivo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Motivo.Location = New System.Drawing.Point(155, 73)
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(42, 22)
        Me.Motivo.TabIndex = 3
        Me.Motivo.Value = Nothing
        '
        'AlmaEnt
        '
        Me.WarehouseInEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseInEditor.Location = New System.Drawing.Point(155, 46)
        Me.WarehouseInEditor.Name = "AlmaEnt"
        Me.WarehouseInEditor.Size = New System.Drawing.Size(81, 22)
        Me.WarehouseInEditor.TabIndex = 1
        Me.WarehouseInEditor.Value = Nothing
        '
        'AlmaSal
        '
        Me.WarehouseOutEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseOutEditor.Location = New System.Drawing.Point(155, 19)
        Me.WarehouseOutEditor.Name = "AlmaSal"
        Me.WarehouseOutEditor.Size = New System.Drawing.Size(81, 22)
        Me.WarehouseOutEditor.TabIndex = 0
        Me.WarehouseOutEditor.Value = Nothing
        '
        'btnCancelar
        '
        Me.CancelButton.Appearance = Appearance12
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(50, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance12
        Me.CancelButton.Size = New System.Drawing.Size(154, 42)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btnAceptar
        '
        Me.AcceptButton.Appearance = Appearance13
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Check
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(460, 12)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance13
        Me.AcceptButton.Size = New System.Drawing.Size(154, 42)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(654, 183)
        Me.Panel1.TabIndex = 96
        '
        'FormPedidosCentralPedirTraspaso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 264)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPedidosCentralPedirTraspaso"
        Me.Text = "GENERAR TRASPASO A ALMACÉN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseInEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseOutEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BrowseReasonButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BrowseWarehouseInButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BrowseWarehouseOutButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ReasonLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseInLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseOutLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Motivo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WarehouseInEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WarehouseOutEditor As CapaUtil.TellaNoEditorNumerico
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents CopyCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
