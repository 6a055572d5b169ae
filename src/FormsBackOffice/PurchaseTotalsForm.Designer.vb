<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseTotalsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' <summary>
    ' Required method for Designer support - do not modify
    ' the contents of this method with the code editor.
    ' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ConfirmButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DismissButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BaseEditor5 = New CapaUtil.TellaNoEditorNumerico()
        Me.BaseEditor4 = New CapaUtil.TellaNoEditorNumerico()
        Me.QuotaEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.BaseEditor3 = New CapaUtil.TellaNoEditorNumerico()
        Me.QuotaEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.BaseEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.QuotaEditor3 = New CapaUtil.TellaNoEditorNumerico()
        Me.BaseEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.QuotaEditor4 = New CapaUtil.TellaNoEditorNumerico()
        Me.RecargoLabel5 = New CapaUtil.TellaNoLabelFormat()
        Me.QuotaEditor5 = New CapaUtil.TellaNoEditorNumerico()
        Me.RecargoLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.ModifiedRecargoHeader = New System.Windows.Forms.Label()
        Me.RecargoLabel3 = New CapaUtil.TellaNoLabelFormat()
        Me.RecargoEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.RecargoLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.RecargoEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RecargoEditor3 = New CapaUtil.TellaNoEditorNumerico()
        Me.RecargoLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.RecargoEditor4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RecargoEditor5 = New CapaUtil.TellaNoEditorNumerico()
        Me.BaseLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentVatHeader = New System.Windows.Forms.Label()
        Me.BaseLabel5 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentVatLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.BaseLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentVatLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.BaseLabel3 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentVatLabel3 = New CapaUtil.TellaNoLabelFormat()
        Me.BaseLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentVatLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PercentVatLabel5 = New CapaUtil.TellaNoLabelFormat()
        Me.QuotaLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PercentRecargoLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.QuotaLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentRecargoLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.QuotaLabel3 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentRecargoLabel3 = New CapaUtil.TellaNoLabelFormat()
        Me.QuotaLabel5 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentRecargoLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.QuotaLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.PercentRecargoLabel5 = New CapaUtil.TellaNoLabelFormat()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BaseEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotaEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotaEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotaEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotaEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotaEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecargoEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecargoEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecargoEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecargoEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecargoEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ConfirmButton)
        Me.PanelPie.Controls.Add(Me.DismissButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 199)
        Me.PanelPie.Size = New System.Drawing.Size(943, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(943, 268)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Appearance = Appearance1
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.ConHover = True
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ConfirmButton.Image = Nothing
        Me.ConfirmButton.Location = New System.Drawing.Point(784, 14)
        Me.ConfirmButton.Name = "btnAceptar"
        Me.ConfirmButton.PressedAppearance = Appearance1
        Me.ConfirmButton.Size = New System.Drawing.Size(138, 39)
        Me.ConfirmButton.TabIndex = 2
        Me.ConfirmButton.Text = "ACEPTAR"
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfirmButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DismissButton
        '
        Me.DismissButton.Appearance = Appearance2
        Me.DismissButton.BackColor = System.Drawing.Color.Transparent
        Me.DismissButton.ConHover = True
        Me.DismissButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DismissButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DismissButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.DismissButton.Image = Nothing
        Me.DismissButton.Location = New System.Drawing.Point(30, 14)
        Me.DismissButton.Name = "btnCancelar"
        Me.DismissButton.PressedAppearance = Appearance2
        Me.DismissButton.Size = New System.Drawing.Size(138, 39)
        Me.DismissButton.TabIndex = 1
        Me.DismissButton.Text = "CANCELAR"
        Me.DismissButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DismissButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PercentRecargoLabel5)
        Me.Panel1.Controls.Add(Me.QuotaLabel4)
        Me.Panel1.Controls.Add(Me.PercentRecargoLabel4)
        Me.Panel1.Controls.Add(Me.QuotaLabel5)
        Me.Panel1.Controls.Add(Me.PercentRecargoLabel3)
        Me.Panel1.Controls.Add(Me.QuotaLabel3)
        Me.Panel1.Controls.Add(Me.PercentRecargoLabel2)
        Me.Panel1.Controls.Add(Me.QuotaLabel2)
        Me.Panel1.Controls.Add(Me.PercentRecargoLabel1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.QuotaLabel1)
        Me.Panel1.Controls.Add(Me.PercentVatLabel5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PercentVatLabel4)
        Me.Panel1.Controls.Add(Me.BaseLabel2)
        Me.Panel1.Controls.Add(Me.PercentVatLabel3)
        Me.Panel1.Controls.Add(Me.BaseLabel3)
        Me.Panel1.Controls.Add(Me.PercentVatLabel2)
        Me.Panel1.Controls.Add(Me.BaseLabel4)
        Me.Panel1.Controls.Add(Me.PercentVatLabel1)
        Me.Panel1.Controls.Add(Me.BaseLabel5)
        Me.Panel1.Controls.Add(Me.PercentVatHeader)
        Me.Panel1.Controls.Add(Me.BaseLabel1)
        Me.Panel1.Controls.Add(Me.RecargoEditor5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.RecargoEditor4)
        Me.Panel1.Controls.Add(Me.RecargoLabel1)
        Me.Panel1.Controls.Add(Me.RecargoEditor3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.RecargoEditor2)
        Me.Panel1.Controls.Add(Me.RecargoLabel2)
        Me.Panel1.Controls.Add(Me.RecargoEditor1)
        Me.Panel1.Controls.Add(Me.RecargoLabel3)
        Me.Panel1.Controls.Add(Me.ModifiedRecargoHeader)
        Me.Panel1.Controls.Add(Me.RecargoLabel4)
        Me.Panel1.Controls.Add(Me.QuotaEditor5)
        Me.Panel1.Controls.Add(Me.RecargoLabel5)
        Me.Panel1.Controls.Add(Me.QuotaEditor4)
        Me.Panel1.Controls.Add(Me.BaseEditor1)
        Me.Panel1.Controls.Add(Me.QuotaEditor3)
        Me.Panel1.Controls.Add(Me.BaseEditor2)
        Me.Panel1.Controls.Add(Me.QuotaEditor2)
        Me.Panel1.Controls.Add(Me.BaseEditor3)
        Me.Panel1.Controls.Add(Me.QuotaEditor1)
        Me.Panel1.Controls.Add(Me.BaseEditor4)
        Me.Panel1.Controls.Add(Me.BaseEditor5)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(930, 187)
        Me.Panel1.TabIndex = 513
        '
        'BaseEditor5
        '
        Me.BaseEditor5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BaseEditor5.Location = New System.Drawing.Point(138, 149)
        Me.BaseEditor5.Name = "txtBase5"
        Me.BaseEditor5.Size = New System.Drawing.Size(118, 22)
        Me.BaseEditor5.TabIndex = 494
        Me.BaseEditor5.Value = 0
        '
        'BaseEditor4
        '
        Me.BaseEditor4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BaseEditor4.Location = New System.Drawing.Point(138, 121)
        Me.BaseEditor4.Name = "txtBase4"
        Me.BaseEditor4.Size = New System.Drawing.Size(118, 22)
        Me.BaseEditor4.TabIndex = 493
        Me.BaseEditor4.Value = 0
        '
        'QuotaEditor1
        '
        Me.QuotaEditor1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.QuotaEditor1.Location = New System.Drawing.Point(469, 37)
        Me.QuotaEditor1.Name = "txtCuota1"
        Me.QuotaEditor1.Size = New System.Drawing.Size(118, 22)
        Me.QuotaEditor1.TabIndex = 495
        Me.QuotaEditor1.Value = 0
        '
        'BaseEditor3
        '
        Me.BaseEditor3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BaseEditor3.Location = New System.Drawing.Point(138, 93)
        Me.BaseEditor3.Name = "txtBase3"
        Me.BaseEditor3.Size = New System.Drawing.Size(118, 22)
        Me.BaseEditor3.TabIndex = 492
        Me.BaseEditor3.Value = 0
        '
        'QuotaEditor2
        '
        Me.QuotaEditor2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.QuotaEditor2.Location = New System.Drawing.Point(469, 65)
        Me.QuotaEditor2.Name = "txtCuota2"
        Me.QuotaEditor2.Size = New System.Drawing.Size(118, 22)
        Me.QuotaEditor2.TabIndex = 496
        Me.QuotaEditor2.Value = 0
        '
        'BaseEditor2
        '
        Me.BaseEditor2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BaseEditor2.Location = New System.Drawing.Point(138, 65)
        Me.BaseEditor2.Name = "txtBase2"
        Me.BaseEditor2.Size = New System.Drawing.Size(118, 22)
        Me.BaseEditor2.TabIndex = 491
        Me.BaseEditor2.Value = 0
        '
        'QuotaEditor3
        '
        Me.QuotaEditor3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.QuotaEditor3.Location = New System.Drawing.Point(469, 93)
        Me.QuotaEditor3.Name = "txtCuota3"
        Me.QuotaEditor3.Size = New System.Drawing.Size(118, 22)
        Me.QuotaEditor3.TabIndex = 497
        Me.QuotaEditor3.Value = 0
        '
        'BaseEditor1
        '
        Me.BaseEditor1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BaseEditor1.Location = New System.Drawing.Point(138, 37)
        Me.BaseEditor1.Name = "txtBase1"
        Me.BaseEditor1.Size = New System.Drawing.Size(118, 22)
        Me.BaseEditor1.TabIndex = 490
        Me.BaseEditor1.Value = 0
        '
        'QuotaEditor4
        '
        Me.QuotaEditor4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.QuotaEditor4.Location = New System.Drawing.Point(469, 121)
        Me.QuotaEditor4.Name = "txtCuota4"
        Me.QuotaEditor4.Size = New System.Drawing.Size(118, 22)
        Me.QuotaEditor4.TabIndex = 498
        Me.QuotaEditor4.Value = 0
        '
        'RecargoLabel5
        '
        Me.RecargoLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RecargoLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecargoLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecargoLabel5.ForeColor = System.Drawing.Color.Black
        Me.RecargoLabel5.Location = New System.Drawing.Point(673, 149)
        Me.RecargoLabel5.Name = "lblRE5"
        Me.RecargoLabel5.Size = New System.Drawing.Size(120, 22)
        Me.RecargoLabel5.TabIndex = 489
        Me.RecargoLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecargoLabel5.Value = Nothing
        Me.RecargoLabel5.VerFechaLimite = New Date(CType(0, Long))
        '
        'QuotaEditor5
        '
        Me.QuotaEditor5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.QuotaEditor5.Location = New System.Drawing.Point(469, 149)
        Me.QuotaEditor5.Name = "txtCuota5"
        Me.QuotaEditor5.Size = New System.Drawing.Size(118, 22)
        Me.QuotaEditor5.TabIndex = 499
        Me.QuotaEditor5.Value = 0
        '
        'RecargoLabel4
        '
        Me.RecargoLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RecargoLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecargoLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecargoLabel4.ForeColor = System.Drawing.Color.Black
        Me.RecargoLabel4.Location = New System.Drawing.Point(673, 121)
        Me.RecargoLabel4.Name = "lblRE4"
        Me.RecargoLabel4.Size = New System.Drawing.Size(120, 22)
        Me.RecargoLabel4.TabIndex = 488
        Me.RecargoLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecargoLabel4.Value = Nothing
        Me.RecargoLabel4.VerFechaLimite = New Date(CType(0, Long))
        '
        'ModifiedRecargoHeader
        '
        Me.ModifiedRecargoHeader.AutoSize = True
        Me.ModifiedRecargoHeader.BackColor = System.Drawing.Color.Transparent
        Me.ModifiedRecargoHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifiedRecargoHeader.Location = New System.Drawing.Point(802, 18)
        Me.ModifiedRecargoHeader.Name = "Label6"
        Me.ModifiedRecargoHeader.Size = New System.Drawing.Size(99, 15)
        Me.ModifiedRecargoHeader.TabIndex = 500
        Me.ModifiedRecargoHeader.Text = "Recargos Modif."
        '
        'RecargoLabel3
        '
        Me.RecargoLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RecargoLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecargoLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecargoLabel3.ForeColor = System.Drawing.Color.Black
        Me.RecargoLabel3.Location = New System.Drawing.Point(673, 93)
        Me.RecargoLabel3.Name = "lblRE3"
        Me.RecargoLabel3.Size = New System.Drawing.Size(120, 22)
        Me.RecargoLabel3.TabIndex = 487
        Me.RecargoLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecargoLabel3.Value = Nothing
        Me.RecargoLabel3.VerFechaLimite = New Date(CType(0, Long))
        '
        'RecargoEditor1
        '
        Me.RecargoEditor1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecargoEditor1.Location = New System.Drawing.Point(799, 37)
        Me.RecargoEditor1.Name = "txtRE1"
        Me.RecargoEditor1.Size = New System.Drawing.Size(118, 22)
        Me.RecargoEditor1.TabIndex = 501
        Me.RecargoEditor1.Value = 0
        '
        'RecargoLabel2
        '
        Me.RecargoLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RecargoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecargoLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecargoLabel2.ForeColor = System.Drawing.Color.Black
        Me.RecargoLabel2.Location = New System.Drawing.Point(673, 65)
        Me.RecargoLabel2.Name = "lblRE2"
        Me.RecargoLabel2.Size = New System.Drawing.Size(120, 22)
        Me.RecargoLabel2.TabIndex = 486
        Me.RecargoLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecargoLabel2.Value = Nothing
        Me.RecargoLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'RecargoEditor2
        '
        Me.RecargoEditor2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecargoEditor2.Location = New System.Drawing.Point(799, 65)
        Me.RecargoEditor2.Name = "txtRE2"
        Me.RecargoEditor2.Size = New System.Drawing.Size(118, 22)
        Me.RecargoEditor2.TabIndex = 502
        Me.RecargoEditor2.Value = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(670, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 15)
        Me.Label5.TabIndex = 484
        Me.Label5.Text = "Recargos Orig."
        '
        'RecargoEditor3
        '
        Me.RecargoEditor3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecargoEditor3.Location = New System.Drawing.Point(799, 93)
        Me.RecargoEditor3.Name = "txtRE3"
        Me.RecargoEditor3.Size = New System.Drawing.Size(118, 22)
        Me.RecargoEditor3.TabIndex = 503
        Me.RecargoEditor3.Value = 0
        '
        'RecargoLabel1
        '
        Me.RecargoLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RecargoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecargoLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecargoLabel1.ForeColor = System.Drawing.Color.Black
        Me.RecargoLabel1.Location = New System.Drawing.Point(673, 37)
        Me.RecargoLabel1.Name = "lblRE1"
        Me.RecargoLabel1.Size = New System.Drawing.Size(120, 22)
        Me.RecargoLabel1.TabIndex = 485
        Me.RecargoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecargoLabel1.Value = Nothing
        Me.RecargoLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'RecargoEditor4
        '
        Me.RecargoEditor4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecargoEditor4.Location = New System.Drawing.Point(799, 121)
        Me.RecargoEditor4.Name = "txtRE4"
        Me.RecargoEditor4.Size = New System.Drawing.Size(118, 22)
        Me.RecargoEditor4.TabIndex = 504
        Me.RecargoEditor4.Value = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(472, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 15)
        Me.Label4.TabIndex = 479
        Me.Label4.Text = "Cuotas IVA Modif."
        '
        'RecargoEditor5
        '
        Me.RecargoEditor5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecargoEditor5.Location = New System.Drawing.Point(799, 149)
        Me.RecargoEditor5.Name = "txtRE5"
        Me.RecargoEditor5.Size = New System.Drawing.Size(118, 22)
        Me.RecargoEditor5.TabIndex = 505
        Me.RecargoEditor5.Value = 0
        '
        'BaseLabel1
        '
        Me.BaseLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseLabel1.ForeColor = System.Drawing.Color.Black
        Me.BaseLabel1.Location = New System.Drawing.Point(14, 37)
        Me.BaseLabel1.Name = "lblBase1"
        Me.BaseLabel1.Size = New System.Drawing.Size(118, 22)
        Me.BaseLabel1.TabIndex = 437
        Me.BaseLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseLabel1.Value = Nothing
        Me.BaseLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentVatHeader
        '
        Me.PercentVatHeader.AutoSize = True
        Me.PercentVatHeader.BackColor = System.Drawing.Color.Transparent
        Me.PercentVatHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentVatHeader.Location = New System.Drawing.Point(283, 18)
        Me.PercentVatHeader.Name = "Label7"
        Me.PercentVatHeader.Size = New System.Drawing.Size(37, 15)
        Me.PercentVatHeader.TabIndex = 506
        Me.PercentVatHeader.Text = "% IVA"
        '
        'BaseLabel5
        '
        Me.BaseLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseLabel5.ForeColor = System.Drawing.Color.Black
        Me.BaseLabel5.Location = New System.Drawing.Point(14, 149)
        Me.BaseLabel5.Name = "lblBase5"
        Me.BaseLabel5.Size = New System.Drawing.Size(118, 22)
        Me.BaseLabel5.TabIndex = 445
        Me.BaseLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseLabel5.Value = Nothing
        Me.BaseLabel5.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentVatLabel1
        '
        Me.PercentVatLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentVatLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentVatLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentVatLabel1.ForeColor = System.Drawing.Color.Black
        Me.PercentVatLabel1.Location = New System.Drawing.Point(277, 37)
        Me.PercentVatLabel1.Name = "lblPorIVA1"
        Me.PercentVatLabel1.Size = New System.Drawing.Size(58, 22)
        Me.PercentVatLabel1.TabIndex = 507
        Me.PercentVatLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentVatLabel1.Value = Nothing
        Me.PercentVatLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'BaseLabel4
        '
        Me.BaseLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseLabel4.ForeColor = System.Drawing.Color.Black
        Me.BaseLabel4.Location = New System.Drawing.Point(14, 121)
        Me.BaseLabel4.Name = "lblBase4"
        Me.BaseLabel4.Size = New System.Drawing.Size(118, 22)
        Me.BaseLabel4.TabIndex = 443
        Me.BaseLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseLabel4.Value = Nothing
        Me.BaseLabel4.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentVatLabel2
        '
        Me.PercentVatLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentVatLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentVatLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentVatLabel2.ForeColor = System.Drawing.Color.Black
        Me.PercentVatLabel2.Location = New System.Drawing.Point(277, 65)
        Me.PercentVatLabel2.Name = "lblPorIVA2"
        Me.PercentVatLabel2.Size = New System.Drawing.Size(58, 22)
        Me.PercentVatLabel2.TabIndex = 508
        Me.PercentVatLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentVatLabel2.Value = Nothing
        Me.PercentVatLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'BaseLabel3
        '
        Me.BaseLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseLabel3.ForeColor = System.Drawing.Color.Black
        Me.BaseLabel3.Location = New System.Drawing.Point(14, 93)
        Me.BaseLabel3.Name = "lblBase3"
        Me.BaseLabel3.Size = New System.Drawing.Size(118, 22)
        Me.BaseLabel3.TabIndex = 441
        Me.BaseLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseLabel3.Value = Nothing
        Me.BaseLabel3.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentVatLabel3
        '
        Me.PercentVatLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentVatLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentVatLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentVatLabel3.ForeColor = System.Drawing.Color.Black
        Me.PercentVatLabel3.Location = New System.Drawing.Point(277, 93)
        Me.PercentVatLabel3.Name = "lblPorIVA3"
        Me.PercentVatLabel3.Size = New System.Drawing.Size(58, 22)
        Me.PercentVatLabel3.TabIndex = 509
        Me.PercentVatLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentVatLabel3.Value = Nothing
        Me.PercentVatLabel3.VerFechaLimite = New Date(CType(0, Long))
        '
        'BaseLabel2
        '
        Me.BaseLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseLabel2.ForeColor = System.Drawing.Color.Black
        Me.BaseLabel2.Location = New System.Drawing.Point(14, 65)
        Me.BaseLabel2.Name = "lblBase2"
        Me.BaseLabel2.Size = New System.Drawing.Size(118, 22)
        Me.BaseLabel2.TabIndex = 439
        Me.BaseLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseLabel2.Value = Nothing
        Me.BaseLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentVatLabel4
        '
        Me.PercentVatLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentVatLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentVatLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentVatLabel4.ForeColor = System.Drawing.Color.Black
        Me.PercentVatLabel4.Location = New System.Drawing.Point(277, 121)
        Me.PercentVatLabel4.Name = "lblPorIVA4"
        Me.PercentVatLabel4.Size = New System.Drawing.Size(58, 22)
        Me.PercentVatLabel4.TabIndex = 510
        Me.PercentVatLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentVatLabel4.Value = Nothing
        Me.PercentVatLabel4.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(141, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 15)
        Me.Label2.TabIndex = 446
        Me.Label2.Text = "Bases Modificadas"
        '
        'PercentVatLabel5
        '
        Me.PercentVatLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentVatLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentVatLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentVatLabel5.ForeColor = System.Drawing.Color.Black
        Me.PercentVatLabel5.Location = New System.Drawing.Point(277, 149)
        Me.PercentVatLabel5.Name = "lblPorIVA5"
        Me.PercentVatLabel5.Size = New System.Drawing.Size(58, 22)
        Me.PercentVatLabel5.TabIndex = 511
        Me.PercentVatLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentVatLabel5.Value = Nothing
        Me.PercentVatLabel5.VerFechaLimite = New Date(CType(0, Long))
        '
        'QuotaLabel1
        '
        Me.QuotaLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.QuotaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuotaLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotaLabel1.ForeColor = System.Drawing.Color.Black
        Me.QuotaLabel1.Location = New System.Drawing.Point(343, 37)
        Me.QuotaLabel1.Name = "lblCuota1"
        Me.QuotaLabel1.Size = New System.Drawing.Size(120, 22)
        Me.QuotaLabel1.TabIndex = 457
        Me.QuotaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.QuotaLabel1.Value = Nothing
        Me.QuotaLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(612, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 15)
        Me.Label8.TabIndex = 512
        Me.Label8.Text = "% RE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(346, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 15)
        Me.Label3.TabIndex = 456
        Me.Label3.Text = "Cuotas IVA Orig."
        '
        'PercentRecargoLabel1
        '
        Me.PercentRecargoLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentRecargoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentRecargoLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentRecargoLabel1.ForeColor = System.Drawing.Color.Black
        Me.PercentRecargoLabel1.Location = New System.Drawing.Point(609, 37)
        Me.PercentRecargoLabel1.Name = "lblPorRE1"
        Me.PercentRecargoLabel1.Size = New System.Drawing.Size(58, 22)
        Me.PercentRecargoLabel1.TabIndex = 513
        Me.PercentRecargoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentRecargoLabel1.Value = Nothing
        Me.PercentRecargoLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'QuotaLabel2
        '
        Me.QuotaLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.QuotaLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuotaLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotaLabel2.ForeColor = System.Drawing.Color.Black
        Me.QuotaLabel2.Location = New System.Drawing.Point(343, 65)
        Me.QuotaLabel2.Name = "lblCuota2"
        Me.QuotaLabel2.Size = New System.Drawing.Size(120, 22)
        Me.QuotaLabel2.TabIndex = 459
        Me.QuotaLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.QuotaLabel2.Value = Nothing
        Me.QuotaLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentRecargoLabel2
        '
        Me.PercentRecargoLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentRecargoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentRecargoLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentRecargoLabel2.ForeColor = System.Drawing.Color.Black
        Me.PercentRecargoLabel2.Location = New System.Drawing.Point(609, 65)
        Me.PercentRecargoLabel2.Name = "lblPorRE2"
        Me.PercentRecargoLabel2.Size = New System.Drawing.Size(58, 22)
        Me.PercentRecargoLabel2.TabIndex = 514
        Me.PercentRecargoLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentRecargoLabel2.Value = Nothing
        Me.PercentRecargoLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'QuotaLabel3
        '
        Me.QuotaLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.QuotaLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuotaLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotaLabel3.ForeColor = System.Drawing.Color.Black
        Me.QuotaLabel3.Location = New System.Drawing.Point(343, 93)
        Me.QuotaLabel3.Name = "lblCuota3"
        Me.QuotaLabel3.Size = New System.Drawing.Size(120, 22)
        Me.QuotaLabel3.TabIndex = 461
        Me.QuotaLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.QuotaLabel3.Value = Nothing
        Me.QuotaLabel3.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentRecargoLabel3
        '
        Me.PercentRecargoLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentRecargoLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentRecargoLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentRecargoLabel3.ForeColor = System.Drawing.Color.Black
        Me.PercentRecargoLabel3.Location = New System.Drawing.Point(609, 93)
        Me.PercentRecargoLabel3.Name = "lblPorRE3"
        Me.PercentRecargoLabel3.Size = New System.Drawing.Size(58, 22)
        Me.PercentRecargoLabel3.TabIndex = 515
        Me.PercentRecargoLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentRecargoLabel3.Value = Nothing
        Me.PercentRecargoLabel3.VerFechaLimite = New Date(CType(0, Long))
        '
        'QuotaLabel5
        '
        Me.QuotaLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.QuotaLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuotaLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotaLabel5.ForeColor = System.Drawing.Color.Black
        Me.QuotaLabel5.Location = New System.Drawing.Point(343, 149)
        Me.QuotaLabel5.Name = "lblCuota5"
        Me.QuotaLabel5.Size = New System.Drawing.Size(120, 22)
        Me.QuotaLabel5.TabIndex = 465
        Me.QuotaLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.QuotaLabel5.Value = Nothing
        Me.QuotaLabel5.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentRecargoLabel4
        '
        Me.PercentRecargoLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentRecargoLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentRecargoLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentRecargoLabel4.ForeColor = System.Drawing.Color.Black
        Me.PercentRecargoLabel4.Location = New System.Drawing.Point(609, 121)
        Me.PercentRecargoLabel4.Name = "lblPorRE4"
        Me.PercentRecargoLabel4.Size = New System.Drawing.Size(58, 22)
        Me.PercentRecargoLabel4.TabIndex = 516
        Me.PercentRecargoLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentRecargoLabel4.Value = Nothing
        Me.PercentRecargoLabel4.VerFechaLimite = New Date(CType(0, Long))
        '
        'QuotaLabel4
        '
        Me.QuotaLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.QuotaLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuotaLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotaLabel4.ForeColor = System.Drawing.Color.Black
        Me.QuotaLabel4.Location = New System.Drawing.Point(343, 121)
        Me.QuotaLabel4.Name = "lblCuota4"
        Me.QuotaLabel4.Size = New System.Drawing.Size(120, 22)
        Me.QuotaLabel4.TabIndex = 463
        Me.QuotaLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.QuotaLabel4.Value = Nothing
        Me.QuotaLabel4.VerFechaLimite = New Date(CType(0, Long))
        '
        'PercentRecargoLabel5
        '
        Me.PercentRecargoLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PercentRecargoLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PercentRecargoLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentRecargoLabel5.ForeColor = System.Drawing.Color.Black
        Me.PercentRecargoLabel5.Location = New System.Drawing.Point(609, 149)
        Me.PercentRecargoLabel5.Name = "lblPorRE5"
        Me.PercentRecargoLabel5.Size = New System.Drawing.Size(58, 22)
        Me.PercentRecargoLabel5.TabIndex = 517
        Me.PercentRecargoLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PercentRecargoLabel5.Value = Nothing
        Me.PercentRecargoLabel5.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 15)
        Me.Label1.TabIndex = 436
        Me.Label1.Text = "Bases Originales"
        '
        'FormFacturasCompraTotales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 268)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormFacturasCompraTotales"
        Me.Text = "MODIFICADOR DE TOTALES DE FACTURAS DE COMPRA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BaseEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotaEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotaEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotaEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotaEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotaEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecargoEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecargoEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecargoEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecargoEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecargoEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DismissButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PercentRecargoLabel5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuotaLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentRecargoLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuotaLabel5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentRecargoLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuotaLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentRecargoLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuotaLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentRecargoLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents QuotaLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentVatLabel5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PercentVatLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentVatLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentVatLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentVatLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseLabel5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentVatHeader As System.Windows.Forms.Label
    Friend WithEvents BaseLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecargoEditor5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RecargoEditor4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecargoLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecargoEditor3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RecargoEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecargoLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecargoEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecargoLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ModifiedRecargoHeader As System.Windows.Forms.Label
    Friend WithEvents RecargoLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuotaEditor5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecargoLabel5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuotaEditor4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BaseEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents QuotaEditor3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BaseEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents QuotaEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BaseEditor3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents QuotaEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BaseEditor4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BaseEditor5 As CapaUtil.TellaNoEditorNumerico
    Private WithEvents zFoco As CapaUtil.zClsFoco
End Class
