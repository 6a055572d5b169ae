<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesDataRequestForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.WarehouseSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CustomerSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.CustomerLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OrderTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.WarehouseEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.OrderTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 192)
        Me.PanelPie.Size = New System.Drawing.Size(616, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(616, 261)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance6
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(39, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance6
        Me.CancelButton.Size = New System.Drawing.Size(152, 42)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(432, 12)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(144, 42)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.WarehouseSearchButton)
        Me.GroupBox2.Controls.Add(Me.CustomerSearchButton)
        Me.GroupBox2.Controls.Add(Me.WarehouseLabel)
        Me.GroupBox2.Controls.Add(Me.CustomerLabel)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.OrderTypeOption)
        Me.GroupBox2.Controls.Add(Me.DateEditor)
        Me.GroupBox2.Controls.Add(Me.WarehouseEditor)
        Me.GroupBox2.Controls.Add(Me.Cliente)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(587, 169)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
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
        Me.WarehouseSearchButton.Location = New System.Drawing.Point(210, 46)
        Me.WarehouseSearchButton.Name = "BuscarAlma"
        Me.WarehouseSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.WarehouseSearchButton.TabIndex = 425
        Me.WarehouseSearchButton.TabStop = False
        Me.WarehouseSearchButton.Text = "..."
        Me.WarehouseSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton.UseVisualStyleBackColor = True
        '
        'CustomerSearchButton
        '
        Me.CustomerSearchButton.CausesValidation = False
        Me.CustomerSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CustomerSearchButton.Cfg02_TablaSQL = Nothing
        Me.CustomerSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CustomerSearchButton.Cfg04_WhereSQL = ""
        Me.CustomerSearchButton.Cfg05_OrderBySQL = ""
        Me.CustomerSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CustomerSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearchButton.Location = New System.Drawing.Point(210, 19)
        Me.CustomerSearchButton.Name = "BuscarCliente"
        Me.CustomerSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.CustomerSearchButton.TabIndex = 424
        Me.CustomerSearchButton.TabStop = False
        Me.CustomerSearchButton.Text = "..."
        Me.CustomerSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerSearchButton.UseVisualStyleBackColor = True
        '
        'WarehouseLabel
        '
        Me.WarehouseLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseLabel.Location = New System.Drawing.Point(246, 46)
        Me.WarehouseLabel.Name = "CAAlma"
        Me.WarehouseLabel.Size = New System.Drawing.Size(329, 22)
        Me.WarehouseLabel.TabIndex = 422
        Me.WarehouseLabel.UseMnemonic = False
        '
        'CustomerLabel
        '
        Me.CustomerLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerLabel.Cfg01_ControlEnlace = Nothing
        Me.CustomerLabel.cfg02_TablaLectura = Nothing
        Me.CustomerLabel.cfg03_ColumnaLectura = Nothing
        Me.CustomerLabel.cfg04_ColumnaMostrar = Nothing
        Me.CustomerLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CustomerLabel.Location = New System.Drawing.Point(246, 19)
        Me.CustomerLabel.Name = "CACliente"
        Me.CustomerLabel.Size = New System.Drawing.Size(329, 22)
        Me.CustomerLabel.TabIndex = 421
        Me.CustomerLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Almacén"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Cliente"
        '
        'OrderTypeOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.OrderTypeOption.Appearance = Appearance4
        Me.OrderTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.OrderTypeOption.BloquearEdicion = False
        Me.OrderTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OrderTypeOption.ItemAppearance = Appearance5
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.ItalicAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance1
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Por Uds. Pedidas"
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance2
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Por Uds. Enviadas"
        Me.OrderTypeOption.Items.Add(ValueListItem1)
        Me.OrderTypeOption.Items.Add(ValueListItem2)
        Me.OrderTypeOption.ItemSpacingVertical = 10
        Me.OrderTypeOption.Location = New System.Drawing.Point(123, 110)
        Me.OrderTypeOption.Name = "Tipo"
        Me.OrderTypeOption.Size = New System.Drawing.Size(152, 50)
        Me.OrderTypeOption.TabIndex = 4
        '
        'DateEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor.Appearance = Appearance3
        Me.DateEditor.DataFilter = FiltroGridFecha1
        Me.DateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateEditor.Location = New System.Drawing.Point(123, 74)
        Me.DateEditor.Name = "Fech"
        Me.DateEditor.Size = New System.Drawing.Size(107, 22)
        Me.DateEditor.TabIndex = 2
        '
        'WarehouseEditor
        '
        Me.WarehouseEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseEditor.Location = New System.Drawing.Point(123, 46)
        Me.WarehouseEditor.Name = "Alma"
        Me.WarehouseEditor.Size = New System.Drawing.Size(81, 22)
        Me.WarehouseEditor.TabIndex = 1
        Me.WarehouseEditor.Value = Nothing
        '
        'Cliente
        '
        Me.Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Cliente.Location = New System.Drawing.Point(123, 19)
        Me.Cliente.Name = "Cliente"
        Me.Cliente.Size = New System.Drawing.Size(81, 22)
        Me.Cliente.TabIndex = 0
        Me.Cliente.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 179)
        Me.Panel1.TabIndex = 93
        '
        'FormPedidosCentralPedirDatosVenta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 261)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPedidosCentralPedirDatosVenta"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASAR A ALBARÁN DE VENTA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.OrderTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OrderTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents WarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WarehouseLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CustomerLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CustomerSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
