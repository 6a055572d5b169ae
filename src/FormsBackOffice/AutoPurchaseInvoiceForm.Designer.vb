Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AutoPurchaseInvoiceForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblSerie = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PaymentFormButton = New CapaUtil.TellaNoBotonMto()
        Me.PaymentFormSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PaymentFormTextLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierDateLabel = New System.Windows.Forms.Label()
        Me.SupplierInvoiceLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SupplierDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.SupplierInvoiceNumberEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ReceptionDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PaymentFormEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SupplierDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierInvoiceNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceptionDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentFormEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 268)
        Me.PanelPie.Size = New System.Drawing.Size(573, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(573, 337)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblSerie)
        Me.GroupBox1.Controls.Add(Me.BuscarSerie)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(548, 72)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Código de la Factura"
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.Location = New System.Drawing.Point(71, 31)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(136, 22)
        Me.lblSerie.TabIndex = 409
        Me.lblSerie.Value = Nothing
        Me.lblSerie.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Image = Nothing
        Me.BuscarSerie.Location = New System.Drawing.Point(219, 32)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(32, 21)
        Me.BuscarSerie.TabIndex = 408
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BuscarSerie.UseVisualStyleBackColor = True
        Me.BuscarSerie.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Serie"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PaymentFormButton)
        Me.GroupBox2.Controls.Add(Me.PaymentFormSearchButton)
        Me.GroupBox2.Controls.Add(Me.PaymentFormTextLabel)
        Me.GroupBox2.Controls.Add(Me.SupplierDateLabel)
        Me.GroupBox2.Controls.Add(Me.SupplierInvoiceLabel)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.SupplierDateEditor)
        Me.GroupBox2.Controls.Add(Me.SupplierInvoiceNumberEditor)
        Me.GroupBox2.Controls.Add(Me.ReceptionDateEditor)
        Me.GroupBox2.Controls.Add(Me.PaymentFormEditor)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 87)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(548, 160)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de la Factura"
        '
        'PaymentFormButton
        '
        Me.PaymentFormButton.CausesValidation = False
        Me.PaymentFormButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentFormButton.Cfg02_FormMto = Nothing
        Me.PaymentFormButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormButton.Location = New System.Drawing.Point(238, 23)
        Me.PaymentFormButton.Name = "MtoFP"
        Me.PaymentFormButton.Size = New System.Drawing.Size(30, 22)
        Me.PaymentFormButton.TabIndex = 516
        Me.PaymentFormButton.TabStop = False
        Me.PaymentFormButton.Text = ">>"
        Me.PaymentFormButton.UseVisualStyleBackColor = True
        '
        'PaymentFormSearchButton
        '
        Me.PaymentFormSearchButton.CausesValidation = False
        Me.PaymentFormSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentFormSearchButton.Cfg02_TablaSQL = Nothing
        Me.PaymentFormSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PaymentFormSearchButton.Cfg04_WhereSQL = ""
        Me.PaymentFormSearchButton.Cfg05_OrderBySQL = ""
        Me.PaymentFormSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PaymentFormSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormSearchButton.Location = New System.Drawing.Point(200, 23)
        Me.PaymentFormSearchButton.Name = "FPBuscar"
        Me.PaymentFormSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.PaymentFormSearchButton.TabIndex = 515
        Me.PaymentFormSearchButton.TabStop = False
        Me.PaymentFormSearchButton.Text = "..."
        Me.PaymentFormSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentFormSearchButton.UseVisualStyleBackColor = True
        '
        'PaymentFormTextLabel
        '
        Me.PaymentFormTextLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentFormTextLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentFormTextLabel.Cfg01_ControlEnlace = Nothing
        Me.PaymentFormTextLabel.cfg02_TablaLectura = Nothing
        Me.PaymentFormTextLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentFormTextLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentFormTextLabel.Location = New System.Drawing.Point(274, 23)
        Me.PaymentFormTextLabel.Name = "CAFP"
        Me.PaymentFormTextLabel.Size = New System.Drawing.Size(255, 22)
        Me.PaymentFormTextLabel.TabIndex = 514
        Me.PaymentFormTextLabel.UseMnemonic = False
        '
        'SupplierDateLabel
        '
        Me.SupplierDateLabel.AutoSize = True
        Me.SupplierDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierDateLabel.Location = New System.Drawing.Point(16, 127)
        Me.SupplierDateLabel.Name = "Label7"
        Me.SupplierDateLabel.Size = New System.Drawing.Size(103, 15)
        Me.SupplierDateLabel.TabIndex = 7
        Me.SupplierDateLabel.Text = "Fecha. FRA. Prov."
        '
        'SupplierInvoiceLabel
        '
        Me.SupplierInvoiceLabel.AutoSize = True
        Me.SupplierInvoiceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierInvoiceLabel.Location = New System.Drawing.Point(16, 90)
        Me.SupplierInvoiceLabel.Name = "Label6"
        Me.SupplierInvoiceLabel.Size = New System.Drawing.Size(108, 15)
        Me.SupplierInvoiceLabel.TabIndex = 6
        Me.SupplierInvoiceLabel.Text = "N. FRA. Proveedor"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Fecha Recepción"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Forma de Pago"
        '
        'SupplierDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.SupplierDateEditor.Appearance = Appearance2
        Me.SupplierDateEditor.DataFilter = zFiltroGridFecha1
        Me.SupplierDateEditor.Location = New System.Drawing.Point(152, 124)
        Me.SupplierDateEditor.Name = "dtpFechaFraProv"
        Me.SupplierDateEditor.Size = New System.Drawing.Size(122, 22)
        Me.SupplierDateEditor.TabIndex = 3
        '
        'SupplierInvoiceNumberEditor
        '
        Me.SupplierInvoiceNumberEditor.Location = New System.Drawing.Point(153, 88)
        Me.SupplierInvoiceNumberEditor.Name = "txtNFraProv"
        Me.SupplierInvoiceNumberEditor.Size = New System.Drawing.Size(121, 22)
        Me.SupplierInvoiceNumberEditor.TabIndex = 2
        '
        'ReceptionDateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.ReceptionDateEditor.Appearance = Appearance6
        Me.ReceptionDateEditor.DataFilter = zFiltroGridFecha2
        Me.ReceptionDateEditor.Location = New System.Drawing.Point(153, 55)
        Me.ReceptionDateEditor.Name = "dtpFechaRecep"
        Me.ReceptionDateEditor.Size = New System.Drawing.Size(121, 22)
        Me.ReceptionDateEditor.TabIndex = 1
        '
        'PaymentFormEditor
        '
        Me.PaymentFormEditor.Location = New System.Drawing.Point(153, 23)
        Me.PaymentFormEditor.Name = "txtFP"
        Me.PaymentFormEditor.Size = New System.Drawing.Size(39, 22)
        Me.PaymentFormEditor.TabIndex = 0
        Me.PaymentFormEditor.Value = Nothing
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(401, 14)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(138, 39)
        Me.AcceptButton.TabIndex = 2
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance4
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(32, 14)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance4
        Me.CancelButton.Size = New System.Drawing.Size(138, 39)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(218, 14)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(138, 39)
        Me.HelpButton.TabIndex = 0
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(560, 255)
        Me.Panel1.TabIndex = 3
        '
        'AutoPurchaseInvoiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 337)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormFacturaCompraAuto"
        Me.ShowInTaskbar = False
        Me.Text = "FACTURACIÓN AUTOMÁTICA DE ALBARANES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SupplierDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierInvoiceNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceptionDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentFormEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents SupplierDateEditor As TellaNoEditorFecha
    Friend WithEvents SupplierInvoiceNumberEditor As TellaNoEditorTexto
    Friend WithEvents ReceptionDateEditor As TellaNoEditorFecha
    Friend WithEvents PaymentFormEditor As TellaNoEditorNumerico
    Friend Shadows WithEvents CancelButton As TellaNoBotonSinFoco
    Friend WithEvents Label2 As Label
    Friend Shadows WithEvents AcceptButton As TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As TellaNoBotonSinFoco
    Friend WithEvents SupplierInvoiceLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents SupplierDateLabel As Label
    Friend WithEvents PaymentFormButton As TellaNoBotonMto
    Friend WithEvents PaymentFormSearchButton As TellaNoBotonBuscador
    Friend WithEvents PaymentFormTextLabel As TellaNoLabelAsociado
    Friend WithEvents BuscarSerie As TellaNoBotonClick
    Friend WithEvents lblSerie As TellaNoLabelFormat
    Friend WithEvents Panel1 As Panel
End Class
