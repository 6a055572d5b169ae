<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExportPurchaseNotesDialog
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha6 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DeliveryNoteCodeEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VatExemptCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DeliveryNoteSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DeliveryNoteNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DeliveryTypeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.DeliveryDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.SupplierEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DeliveryNoteCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryTypeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 200)
        Me.PanelPie.Size = New System.Drawing.Size(636, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(636, 269)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'CodAlbProv
        '
        Me.DeliveryNoteCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryNoteCodeEditor.Location = New System.Drawing.Point(131, 82)
        Me.DeliveryNoteCodeEditor.Name = "CodAlbProv"
        Me.DeliveryNoteCodeEditor.Size = New System.Drawing.Size(138, 22)
        Me.DeliveryNoteCodeEditor.TabIndex = 429
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(20, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 15)
        Me.Label3.TabIndex = 428
        Me.Label3.Text = "Cód. Albarán Prov."
        '
        'chkIVA
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.VatExemptCheck.Appearance = Appearance3
        Me.VatExemptCheck.BackColor = System.Drawing.Color.Transparent
        Me.VatExemptCheck.BitAsociado = 0
        Me.VatExemptCheck.BloquearEdicion = False
        Me.VatExemptCheck.Location = New System.Drawing.Point(23, 148)
        Me.VatExemptCheck.Name = "chkIVA"
        Me.VatExemptCheck.Size = New System.Drawing.Size(107, 31)
        Me.VatExemptCheck.TabIndex = 427
        Me.VatExemptCheck.Text = "IVA Exento"
        '
        'BuscarTAlb
        '
        Me.DeliveryNoteSearchButton.CausesValidation = False
        Me.DeliveryNoteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DeliveryNoteSearchButton.Cfg02_TablaSQL = Nothing
        Me.DeliveryNoteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DeliveryNoteSearchButton.Cfg04_WhereSQL = ""
        Me.DeliveryNoteSearchButton.Cfg05_OrderBySQL = ""
        Me.DeliveryNoteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DeliveryNoteSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryNoteSearchButton.Location = New System.Drawing.Point(217, 117)
        Me.DeliveryNoteSearchButton.Name = "BuscarTAlb"
        Me.DeliveryNoteSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.DeliveryNoteSearchButton.TabIndex = 426
        Me.DeliveryNoteSearchButton.TabStop = False
        Me.DeliveryNoteSearchButton.Text = "..."
        Me.DeliveryNoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeliveryNoteSearchButton.UseVisualStyleBackColor = True
        '
        'BuscarProv
        '
        Me.SupplierSearchButton.CausesValidation = False
        Me.SupplierSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearchButton.Cfg02_TablaSQL = Nothing
        Me.SupplierSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearchButton.Cfg04_WhereSQL = ""
        Me.SupplierSearchButton.Cfg05_OrderBySQL = ""
        Me.SupplierSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierSearchButton.Location = New System.Drawing.Point(239, 8)
        Me.SupplierSearchButton.Name = "BuscarProv"
        Me.SupplierSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.SupplierSearchButton.TabIndex = 424
        Me.SupplierSearchButton.TabStop = False
        Me.SupplierSearchButton.Text = "..."
        Me.SupplierSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierSearchButton.UseVisualStyleBackColor = True
        '
        'CATAlb
        '
        Me.DeliveryNoteNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryNoteNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryNoteNameLabel.Cfg01_ControlEnlace = Nothing
        Me.DeliveryNoteNameLabel.cfg02_TablaLectura = Nothing
        Me.DeliveryNoteNameLabel.cfg03_ColumnaLectura = Nothing
        Me.DeliveryNoteNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.DeliveryNoteNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryNoteNameLabel.Location = New System.Drawing.Point(252, 117)
        Me.DeliveryNoteNameLabel.Name = "CATAlb"
        Me.DeliveryNoteNameLabel.Size = New System.Drawing.Size(352, 22)
        Me.DeliveryNoteNameLabel.TabIndex = 423
        Me.DeliveryNoteNameLabel.UseMnemonic = False
        '
        'CAProv
        '
        Me.SupplierNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierNameLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierNameLabel.cfg02_TablaLectura = Nothing
        Me.SupplierNameLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierNameLabel.Location = New System.Drawing.Point(272, 8)
        Me.SupplierNameLabel.Name = "CAProv"
        Me.SupplierNameLabel.Size = New System.Drawing.Size(332, 22)
        Me.SupplierNameLabel.TabIndex = 421
        Me.SupplierNameLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(19, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Tipo de Albarán"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(20, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha de Entrega"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(19, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Proveedor"
        '
        'TAlb
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.DeliveryTypeEditor.Appearance = Appearance11
        Me.DeliveryTypeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryTypeEditor.Location = New System.Drawing.Point(131, 117)
        Me.DeliveryTypeEditor.Name = "TAlb"
        Me.DeliveryTypeEditor.Size = New System.Drawing.Size(81, 22)
        Me.DeliveryTypeEditor.TabIndex = 3
        Me.DeliveryTypeEditor.Value = Nothing
        '
        'Fech
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Me.DeliveryDateEditor.Appearance = Appearance12
        Me.DeliveryDateEditor.DataFilter = ZFiltroGridFecha6
        Me.DeliveryDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryDateEditor.Location = New System.Drawing.Point(131, 47)
        Me.DeliveryDateEditor.Name = "Fech"
        Me.DeliveryDateEditor.Size = New System.Drawing.Size(107, 22)
        Me.DeliveryDateEditor.TabIndex = 2
        '
        'Prov
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.SupplierEditor.Appearance = Appearance5
        Me.SupplierEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierEditor.Location = New System.Drawing.Point(131, 8)
        Me.SupplierEditor.Name = "Prov"
        Me.SupplierEditor.Size = New System.Drawing.Size(107, 22)
        Me.SupplierEditor.TabIndex = 0
        Me.SupplierEditor.Value = Nothing
        '
        'btnCancelar
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.No
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(32, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(154, 42)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btnAceptar
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(459, 12)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(154, 42)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.DeliveryNoteCodeEditor)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.SupplierEditor)
        Me.Panel1.Controls.Add(Me.VatExemptCheck)
        Me.Panel1.Controls.Add(Me.DeliveryDateEditor)
        Me.Panel1.Controls.Add(Me.DeliveryNoteSearchButton)
        Me.Panel1.Controls.Add(Me.DeliveryTypeEditor)
        Me.Panel1.Controls.Add(Me.SupplierSearchButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DeliveryNoteNameLabel)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.SupplierNameLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 186)
        Me.Panel1.TabIndex = 96
        '
        'FormAlbaranesGestionPedirDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 269)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormAlbaranesGestionPedirDatos"
        Me.Text = "EXPORTACIÓN A ALBARANES DE COMPRA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DeliveryNoteCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryTypeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DeliveryNoteCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents VatExemptCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DeliveryNoteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeliveryNoteNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DeliveryTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DeliveryDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SupplierEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
