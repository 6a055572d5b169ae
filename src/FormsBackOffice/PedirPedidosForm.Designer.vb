<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PedirPedidosForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SupplierSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TypeOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.SupplierEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 193)
        Me.PanelPie.Size = New System.Drawing.Size(632, 88)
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
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(33, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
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
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Check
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
        Me.GroupBox2.Controls.Add(Me.SupplierSearchButton)
        Me.GroupBox2.Controls.Add(Me.SupplierLinkedLabel)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TypeOptionSet)
        Me.GroupBox2.Controls.Add(Me.DateEditor)
        Me.GroupBox2.Controls.Add(Me.SupplierEditor)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(608, 171)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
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
        'SupplierLinkedLabel
        '
        Me.SupplierLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierLinkedLabel.cfg02_TablaLectura = Nothing
        Me.SupplierLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierLinkedLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierLinkedLabel.Location = New System.Drawing.Point(271, 19)
        Me.SupplierLinkedLabel.Name = "CAProv"
        Me.SupplierLinkedLabel.Size = New System.Drawing.Size(329, 22)
        Me.SupplierLinkedLabel.TabIndex = 421
        Me.SupplierLinkedLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha"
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
        Me.TypeOptionSet.ItemAppearance = Appearance4
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.ItalicAsString = "False"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance5
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Por Uds. Pedidas"
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance6
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Por Uds. Enviadas"
        Me.TypeOptionSet.Items.Add(ValueListItem1)
        Me.TypeOptionSet.Items.Add(ValueListItem2)
        Me.TypeOptionSet.ItemSpacingVertical = 10
        Me.TypeOptionSet.Location = New System.Drawing.Point(127, 104)
        Me.TypeOptionSet.Name = "Tipo"
        Me.TypeOptionSet.Size = New System.Drawing.Size(152, 48)
        Me.TypeOptionSet.TabIndex = 4
        '
        'DateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor.Appearance = Appearance7
        Me.DateEditor.DataFilter = zFiltroGridFecha1
        Me.DateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateEditor.Location = New System.Drawing.Point(127, 60)
        Me.DateEditor.Name = "Fech"
        Me.DateEditor.Size = New System.Drawing.Size(107, 22)
        Me.DateEditor.TabIndex = 2
        '
        'SupplierEditor
        '
        Me.SupplierEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierEditor.Location = New System.Drawing.Point(127, 19)
        Me.SupplierEditor.Name = "Prov"
        Me.SupplierEditor.Size = New System.Drawing.Size(107, 22)
        Me.SupplierEditor.TabIndex = 0
        Me.SupplierEditor.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 184)
        Me.Panel1.TabIndex = 93
        '
        'PedirPedidosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 281)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPedidosCentralPedirPedidos"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A PEDIDO DE COMPRA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TypeOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SupplierEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SupplierLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
