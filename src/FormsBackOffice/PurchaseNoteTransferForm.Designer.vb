<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseNoteTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CopyQuantitiesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.NoteSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.NoteNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TypeOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.NoteTypeBox = New CapaUtil.TellaNoEditorNumerico()
        Me.DateBox = New CapaUtil.TellaNoEditorFecha()
        Me.WarehouseBox = New CapaUtil.TellaNoEditorNumerico()
        Me.SupplierBox = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteTypeBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 212)
        Me.PanelPie.Size = New System.Drawing.Size(632, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(632, 281)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance11
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(33, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance11
        Me.CancelButton.Size = New System.Drawing.Size(154, 42)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(443, 12)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(154, 42)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CopyQuantitiesCheck)
        Me.GroupBox2.Controls.Add(Me.NoteSearchButton)
        Me.GroupBox2.Controls.Add(Me.WarehouseSearchButton)
        Me.GroupBox2.Controls.Add(Me.SupplierSearchButton)
        Me.GroupBox2.Controls.Add(Me.NoteNameLabel)
        Me.GroupBox2.Controls.Add(Me.WarehouseNameLabel)
        Me.GroupBox2.Controls.Add(Me.SupplierNameLabel)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TypeOptionSet)
        Me.GroupBox2.Controls.Add(Me.NoteTypeBox)
        Me.GroupBox2.Controls.Add(Me.DateBox)
        Me.GroupBox2.Controls.Add(Me.WarehouseBox)
        Me.GroupBox2.Controls.Add(Me.SupplierBox)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(608, 195)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
        '
        'CopyQuantitiesCheck
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.CopyQuantitiesCheck.Appearance = Appearance9
        Me.CopyQuantitiesCheck.BackColor = System.Drawing.Color.Transparent
        Me.CopyQuantitiesCheck.BitAsociado = 0
        Me.CopyQuantitiesCheck.BloquearEdicion = False
        Me.CopyQuantitiesCheck.Location = New System.Drawing.Point(285, 138)
        Me.CopyQuantitiesCheck.Name = "chkCopiar"
        Me.CopyQuantitiesCheck.Size = New System.Drawing.Size(253, 24)
        Me.CopyQuantitiesCheck.TabIndex = 427
        Me.CopyQuantitiesCheck.Text = "Copiar Uds. Pedidas a Uds. Enviadas"
        Me.CopyQuantitiesCheck.Visible = False
        '
        'NoteSearchButton
        '
        Me.NoteSearchButton.CausesValidation = False
        Me.NoteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.NoteSearchButton.Cfg02_TablaSQL = Nothing
        Me.NoteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.NoteSearchButton.Cfg04_WhereSQL = ""
        Me.NoteSearchButton.Cfg05_OrderBySQL = ""
        Me.NoteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.NoteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteSearchButton.Location = New System.Drawing.Point(235, 102)
        Me.NoteSearchButton.Name = "BuscarTAlb"
        Me.NoteSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.NoteSearchButton.TabIndex = 426
        Me.NoteSearchButton.TabStop = False
        Me.NoteSearchButton.Text = "..."
        Me.NoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NoteSearchButton.UseVisualStyleBackColor = True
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
        Me.WarehouseSearchButton.Location = New System.Drawing.Point(235, 46)
        Me.WarehouseSearchButton.Name = "BuscarAlma"
        Me.WarehouseSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.WarehouseSearchButton.TabIndex = 425
        Me.WarehouseSearchButton.TabStop = False
        Me.WarehouseSearchButton.Text = "..."
        Me.WarehouseSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton.UseVisualStyleBackColor = True
        '
        'SupplierSearchButton
        '
        Me.SupplierSearchButton.CausesValidation = False
        Me.SupplierSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearchButton.Cfg02_TablaSQL = Nothing
        Me.SupplierSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearchButton.Cfg04_WhereSQL = ""
        Me.SupplierSearchButton.Cfg05_OrderBySQL = ""
        Me.SupplierSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierSearchButton.Location = New System.Drawing.Point(235, 19)
        Me.SupplierSearchButton.Name = "BuscarProv"
        Me.SupplierSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.SupplierSearchButton.TabIndex = 424
        Me.SupplierSearchButton.TabStop = False
        Me.SupplierSearchButton.Text = "..."
        Me.SupplierSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierSearchButton.UseVisualStyleBackColor = True
        '
        'NoteNameLabel
        '
        Me.NoteNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoteNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteNameLabel.Cfg01_ControlEnlace = Nothing
        Me.NoteNameLabel.cfg02_TablaLectura = Nothing
        Me.NoteNameLabel.cfg03_ColumnaLectura = Nothing
        Me.NoteNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.NoteNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NoteNameLabel.Location = New System.Drawing.Point(271, 102)
        Me.NoteNameLabel.Name = "CATAlb"
        Me.NoteNameLabel.Size = New System.Drawing.Size(329, 22)
        Me.NoteNameLabel.TabIndex = 423
        Me.NoteNameLabel.UseMnemonic = False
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
        Me.WarehouseNameLabel.Location = New System.Drawing.Point(271, 46)
        Me.WarehouseNameLabel.Name = "CAAlma"
        Me.WarehouseNameLabel.Size = New System.Drawing.Size(329, 22)
        Me.WarehouseNameLabel.TabIndex = 422
        Me.WarehouseNameLabel.UseMnemonic = False
        '
        'SupplierNameLabel
        '
        Me.SupplierNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierNameLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierNameLabel.cfg02_TablaLectura = Nothing
        Me.SupplierNameLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierNameLabel.Location = New System.Drawing.Point(271, 19)
        Me.SupplierNameLabel.Name = "CAProv"
        Me.SupplierNameLabel.Size = New System.Drawing.Size(329, 22)
        Me.SupplierNameLabel.TabIndex = 421
        Me.SupplierNameLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Tipo de Albarán"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Almacén"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Proveedor"
        '
        'TypeOptionSet
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TypeOptionSet.Appearance = Appearance3
        Me.TypeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.TypeOptionSet.BloquearEdicion = False
        Me.TypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOptionSet.ItemAppearance = Appearance5
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.ItalicAsString = "False"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance7
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Por Uds. Pedidas"
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance8
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Por Uds. Enviadas"
        Me.TypeOptionSet.Items.Add(ValueListItem1)
        Me.TypeOptionSet.Items.Add(ValueListItem2)
        Me.TypeOptionSet.ItemSpacingVertical = 10
        Me.TypeOptionSet.Location = New System.Drawing.Point(127, 138)
        Me.TypeOptionSet.Name = "Tipo"
        Me.TypeOptionSet.Size = New System.Drawing.Size(152, 48)
        Me.TypeOptionSet.TabIndex = 4
        '
        'NoteTypeBox
        '
        Me.NoteTypeBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NoteTypeBox.Location = New System.Drawing.Point(127, 102)
        Me.NoteTypeBox.Name = "TAlb"
        Me.NoteTypeBox.Size = New System.Drawing.Size(107, 22)
        Me.NoteTypeBox.TabIndex = 3
        Me.NoteTypeBox.Value = Nothing
        '
        'DateBox
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.DateBox.Appearance = Appearance6
        Me.DateBox.DataFilter = FiltroGridFecha1
        Me.DateBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateBox.Location = New System.Drawing.Point(127, 74)
        Me.DateBox.Name = "Fech"
        Me.DateBox.Size = New System.Drawing.Size(107, 22)
        Me.DateBox.TabIndex = 2
        '
        'WarehouseBox
        '
        Me.WarehouseBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseBox.Location = New System.Drawing.Point(127, 46)
        Me.WarehouseBox.Name = "Alma"
        Me.WarehouseBox.Size = New System.Drawing.Size(107, 22)
        Me.WarehouseBox.TabIndex = 1
        Me.WarehouseBox.Value = Nothing
        '
        'SupplierBox
        '
        Me.SupplierBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierBox.Location = New System.Drawing.Point(127, 19)
        Me.SupplierBox.Name = "Prov"
        Me.SupplierBox.Size = New System.Drawing.Size(107, 22)
        Me.SupplierBox.TabIndex = 0
        Me.SupplierBox.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 201)
        Me.Panel1.TabIndex = 93
        '
        'PurchaseNoteTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 281)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPedidosCentralPedirDatos"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A ALBARÁN DE COMPRA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteTypeBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TypeOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents NoteTypeBox As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DateBox As CapaUtil.TellaNoEditorFecha
    Friend WithEvents WarehouseBox As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SupplierBox As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NoteNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents NoteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CopyQuantitiesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As Panel
End Class
