<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtendedServicesInfoForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.ServiceId1Label = New System.Windows.Forms.Label()
        Me.ServiceIdDescription1Label = New System.Windows.Forms.Label()
        Me.ServiceDescription1Label = New System.Windows.Forms.Label()
        Me.ServiceLimit1Label = New System.Windows.Forms.Label()
        Me.ServiceStatus1Label = New System.Windows.Forms.Label()
        Me.ServiceStatus2Label = New System.Windows.Forms.Label()
        Me.ServiceLimit2Label = New System.Windows.Forms.Label()
        Me.ServiceDescription2Label = New System.Windows.Forms.Label()
        Me.ServiceIdDescription2Label = New System.Windows.Forms.Label()
        Me.ServiceId2Label = New System.Windows.Forms.Label()
        Me.ServiceStatus3Label = New System.Windows.Forms.Label()
        Me.ServiceLimit3Label = New System.Windows.Forms.Label()
        Me.ServiceDescription3Label = New System.Windows.Forms.Label()
        Me.ServiceIdDescription3Label = New System.Windows.Forms.Label()
        Me.ServiceId3Label = New System.Windows.Forms.Label()
        Me.ServiceStatus4Label = New System.Windows.Forms.Label()
        Me.ServiceLimit4Label = New System.Windows.Forms.Label()
        Me.ServiceDescription4Label = New System.Windows.Forms.Label()
        Me.ServiceIdDescription4Label = New System.Windows.Forms.Label()
        Me.ServiceId4Label = New System.Windows.Forms.Label()
        Me.ServiceStatus5Label = New System.Windows.Forms.Label()
        Me.ServiceLimit5Label = New System.Windows.Forms.Label()
        Me.ServiceDescription5Label = New System.Windows.Forms.Label()
        Me.ServiceIdDescription5Label = New System.Windows.Forms.Label()
        Me.ServiceId5Label = New System.Windows.Forms.Label()
        Me.ValidateButton = New CapaRecursos.BotonNaranja()
        Me.LimitHeaderLabel = New System.Windows.Forms.Label()
        Me.StatusHeaderLabel = New System.Windows.Forms.Label()
        Me.IdHeaderLabel = New System.Windows.Forms.Label()
        Me.IdDescriptionHeaderLabel = New System.Windows.Forms.Label()
        Me.DescriptionHeaderLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ValidateButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 267)
        Me.PanelPie.Size = New System.Drawing.Size(850, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DescriptionHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.IdDescriptionHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.IdHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.StatusHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.LimitHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.ServiceStatus5Label)
        Me.PanelPpal.Controls.Add(Me.ServiceLimit5Label)
        Me.PanelPpal.Controls.Add(Me.ServiceDescription5Label)
        Me.PanelPpal.Controls.Add(Me.ServiceIdDescription5Label)
        Me.PanelPpal.Controls.Add(Me.ServiceId5Label)
        Me.PanelPpal.Controls.Add(Me.ServiceStatus4Label)
        Me.PanelPpal.Controls.Add(Me.ServiceLimit4Label)
        Me.PanelPpal.Controls.Add(Me.ServiceDescription4Label)
        Me.PanelPpal.Controls.Add(Me.ServiceIdDescription4Label)
        Me.PanelPpal.Controls.Add(Me.ServiceId4Label)
        Me.PanelPpal.Controls.Add(Me.ServiceStatus3Label)
        Me.PanelPpal.Controls.Add(Me.ServiceLimit3Label)
        Me.PanelPpal.Controls.Add(Me.ServiceDescription3Label)
        Me.PanelPpal.Controls.Add(Me.ServiceIdDescription3Label)
        Me.PanelPpal.Controls.Add(Me.ServiceId3Label)
        Me.PanelPpal.Controls.Add(Me.ServiceStatus2Label)
        Me.PanelPpal.Controls.Add(Me.ServiceLimit2Label)
        Me.PanelPpal.Controls.Add(Me.ServiceDescription2Label)
        Me.PanelPpal.Controls.Add(Me.ServiceIdDescription2Label)
        Me.PanelPpal.Controls.Add(Me.ServiceId2Label)
        Me.PanelPpal.Controls.Add(Me.ServiceStatus1Label)
        Me.PanelPpal.Controls.Add(Me.ServiceLimit1Label)
        Me.PanelPpal.Controls.Add(Me.ServiceDescription1Label)
        Me.PanelPpal.Controls.Add(Me.ServiceIdDescription1Label)
        Me.PanelPpal.Controls.Add(Me.ServiceId1Label)
        Me.PanelPpal.Size = New System.Drawing.Size(850, 336)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceId1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceIdDescription1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceDescription1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceLimit1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceStatus1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceId2Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceIdDescription2Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceDescription2Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceLimit2Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceStatus2Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceId3Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceIdDescription3Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceDescription3Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceLimit3Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceStatus3Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceId4Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceIdDescription4Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceDescription4Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceLimit4Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceStatus4Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceId5Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceIdDescription5Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceDescription5Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceLimit5Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ServiceStatus5Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitHeaderLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusHeaderLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.IdHeaderLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.IdDescriptionHeaderLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionHeaderLabel, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(669, 14)
        Me.AcceptButton.Name = "cmdAceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(163, 41)
        Me.AcceptButton.TabIndex = 21
        Me.AcceptButton.Text = "xxx"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ServiceId1Label
        '
        Me.ServiceId1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceId1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceId1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceId1Label.Location = New System.Drawing.Point(127, 36)
        Me.ServiceId1Label.Name = "lblServicioExID1"
        Me.ServiceId1Label.Size = New System.Drawing.Size(93, 35)
        Me.ServiceId1Label.TabIndex = 1
        Me.ServiceId1Label.Text = "xxx"
        Me.ServiceId1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceId1Label.Visible = False
        '
        'ServiceIdDescription1Label
        '
        Me.ServiceIdDescription1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceIdDescription1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceIdDescription1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceIdDescription1Label.Location = New System.Drawing.Point(233, 36)
        Me.ServiceIdDescription1Label.Name = "lblServicioExID_descrip1"
        Me.ServiceIdDescription1Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceIdDescription1Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceIdDescription1Label.TabIndex = 2
        Me.ServiceIdDescription1Label.Text = "xxx"
        Me.ServiceIdDescription1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceIdDescription1Label.Visible = False
        '
        'ServiceDescription1Label
        '
        Me.ServiceDescription1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceDescription1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceDescription1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceDescription1Label.Location = New System.Drawing.Point(470, 36)
        Me.ServiceDescription1Label.Name = "lblServicioExDescripcion1"
        Me.ServiceDescription1Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceDescription1Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceDescription1Label.TabIndex = 3
        Me.ServiceDescription1Label.Text = "xxx"
        Me.ServiceDescription1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceDescription1Label.Visible = False
        '
        'ServiceLimit1Label
        '
        Me.ServiceLimit1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceLimit1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceLimit1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceLimit1Label.Location = New System.Drawing.Point(709, 36)
        Me.ServiceLimit1Label.Name = "lblServicioExLimite1"
        Me.ServiceLimit1Label.Size = New System.Drawing.Size(125, 35)
        Me.ServiceLimit1Label.TabIndex = 4
        Me.ServiceLimit1Label.Text = "xxx"
        Me.ServiceLimit1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceLimit1Label.Visible = False
        '
        'ServiceStatus1Label
        '
        Me.ServiceStatus1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceStatus1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceStatus1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceStatus1Label.Location = New System.Drawing.Point(10, 36)
        Me.ServiceStatus1Label.Name = "lblServicioExEstado1"
        Me.ServiceStatus1Label.Size = New System.Drawing.Size(104, 35)
        Me.ServiceStatus1Label.TabIndex = 5
        Me.ServiceStatus1Label.Text = "xxx"
        Me.ServiceStatus1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceStatus1Label.Visible = False
        '
        'ServiceStatus2Label
        '
        Me.ServiceStatus2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceStatus2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceStatus2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceStatus2Label.Location = New System.Drawing.Point(10, 80)
        Me.ServiceStatus2Label.Name = "lblServicioExEstado2"
        Me.ServiceStatus2Label.Size = New System.Drawing.Size(104, 35)
        Me.ServiceStatus2Label.TabIndex = 10
        Me.ServiceStatus2Label.Text = "xxx"
        Me.ServiceStatus2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceStatus2Label.Visible = False
        '
        'ServiceLimit2Label
        '
        Me.ServiceLimit2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceLimit2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceLimit2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceLimit2Label.Location = New System.Drawing.Point(709, 80)
        Me.ServiceLimit2Label.Name = "lblServicioExLimite2"
        Me.ServiceLimit2Label.Size = New System.Drawing.Size(125, 35)
        Me.ServiceLimit2Label.TabIndex = 9
        Me.ServiceLimit2Label.Text = "xxx"
        Me.ServiceLimit2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceLimit2Label.Visible = False
        '
        'ServiceDescription2Label
        '
        Me.ServiceDescription2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceDescription2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceDescription2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceDescription2Label.Location = New System.Drawing.Point(470, 80)
        Me.ServiceDescription2Label.Name = "lblServicioExDescripcion2"
        Me.ServiceDescription2Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceDescription2Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceDescription2Label.TabIndex = 8
        Me.ServiceDescription2Label.Text = "xxx"
        Me.ServiceDescription2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceDescription2Label.Visible = False
        '
        'ServiceIdDescription2Label
        '
        Me.ServiceIdDescription2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceIdDescription2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceIdDescription2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceIdDescription2Label.Location = New System.Drawing.Point(233, 80)
        Me.ServiceIdDescription2Label.Name = "lblServicioExID_descrip2"
        Me.ServiceIdDescription2Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceIdDescription2Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceIdDescription2Label.TabIndex = 7
        Me.ServiceIdDescription2Label.Text = "xxx"
        Me.ServiceIdDescription2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceIdDescription2Label.Visible = False
        '
        'ServiceId2Label
        '
        Me.ServiceId2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceId2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceId2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceId2Label.Location = New System.Drawing.Point(127, 80)
        Me.ServiceId2Label.Name = "lblServicioExID2"
        Me.ServiceId2Label.Size = New System.Drawing.Size(93, 35)
        Me.ServiceId2Label.TabIndex = 6
        Me.ServiceId2Label.Text = "xxx"
        Me.ServiceId2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceId2Label.Visible = False
        '
        'ServiceStatus3Label
        '
        Me.ServiceStatus3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceStatus3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceStatus3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceStatus3Label.Location = New System.Drawing.Point(10, 124)
        Me.ServiceStatus3Label.Name = "lblServicioExEstado3"
        Me.ServiceStatus3Label.Size = New System.Drawing.Size(104, 35)
        Me.ServiceStatus3Label.TabIndex = 15
        Me.ServiceStatus3Label.Text = "xxx"
        Me.ServiceStatus3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceStatus3Label.Visible = False
        '
        'ServiceLimit3Label
        '
        Me.ServiceLimit3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceLimit3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceLimit3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceLimit3Label.Location = New System.Drawing.Point(709, 124)
        Me.ServiceLimit3Label.Name = "lblServicioExLimite3"
        Me.ServiceLimit3Label.Size = New System.Drawing.Size(125, 35)
        Me.ServiceLimit3Label.TabIndex = 14
        Me.ServiceLimit3Label.Text = "xxx"
        Me.ServiceLimit3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceLimit3Label.Visible = False
        '
        'ServiceDescription3Label
        '
        Me.ServiceDescription3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceDescription3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceDescription3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceDescription3Label.Location = New System.Drawing.Point(470, 124)
        Me.ServiceDescription3Label.Name = "lblServicioExDescripcion3"
        Me.ServiceDescription3Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceDescription3Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceDescription3Label.TabIndex = 13
        Me.ServiceDescription3Label.Text = "xxx"
        Me.ServiceDescription3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceDescription3Label.Visible = False
        '
        'ServiceIdDescription3Label
        '
        Me.ServiceIdDescription3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceIdDescription3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceIdDescription3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceIdDescription3Label.Location = New System.Drawing.Point(233, 124)
        Me.ServiceIdDescription3Label.Name = "lblServicioExID_descrip3"
        Me.ServiceIdDescription3Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceIdDescription3Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceIdDescription3Label.TabIndex = 12
        Me.ServiceIdDescription3Label.Text = "xxx"
        Me.ServiceIdDescription3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceIdDescription3Label.Visible = False
        '
        'ServiceId3Label
        '
        Me.ServiceId3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceId3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceId3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceId3Label.Location = New System.Drawing.Point(127, 124)
        Me.ServiceId3Label.Name = "lblServicioExID3"
        Me.ServiceId3Label.Size = New System.Drawing.Size(93, 35)
        Me.ServiceId3Label.TabIndex = 11
        Me.ServiceId3Label.Text = "xxx"
        Me.ServiceId3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceId3Label.Visible = False
        '
        'ServiceStatus4Label
        '
        Me.ServiceStatus4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceStatus4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceStatus4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceStatus4Label.Location = New System.Drawing.Point(10, 168)
        Me.ServiceStatus4Label.Name = "lblServicioExEstado4"
        Me.ServiceStatus4Label.Size = New System.Drawing.Size(104, 35)
        Me.ServiceStatus4Label.TabIndex = 20
        Me.ServiceStatus4Label.Text = "xxx"
        Me.ServiceStatus4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceStatus4Label.Visible = False
        '
        'ServiceLimit4Label
        '
        Me.ServiceLimit4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceLimit4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceLimit4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceLimit4Label.Location = New System.Drawing.Point(709, 168)
        Me.ServiceLimit4Label.Name = "lblServicioExLimite4"
        Me.ServiceLimit4Label.Size = New System.Drawing.Size(125, 35)
        Me.ServiceLimit4Label.TabIndex = 19
        Me.ServiceLimit4Label.Text = "xxx"
        Me.ServiceLimit4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceLimit4Label.Visible = False
        '
        'ServiceDescription4Label
        '
        Me.ServiceDescription4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceDescription4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceDescription4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceDescription4Label.Location = New System.Drawing.Point(470, 168)
        Me.ServiceDescription4Label.Name = "lblServicioExDescripcion4"
        Me.ServiceDescription4Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceDescription4Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceDescription4Label.TabIndex = 18
        Me.ServiceDescription4Label.Text = "xxx"
        Me.ServiceDescription4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceDescription4Label.Visible = False
        '
        'ServiceIdDescription4Label
        '
        Me.ServiceIdDescription4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceIdDescription4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceIdDescription4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceIdDescription4Label.Location = New System.Drawing.Point(233, 168)
        Me.ServiceIdDescription4Label.Name = "lblServicioExID_descrip4"
        Me.ServiceIdDescription4Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceIdDescription4Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceIdDescription4Label.TabIndex = 17
        Me.ServiceIdDescription4Label.Text = "xxx"
        Me.ServiceIdDescription4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceIdDescription4Label.Visible = False
        '
        'ServiceId4Label
        '
        Me.ServiceId4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceId4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceId4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceId4Label.Location = New System.Drawing.Point(127, 168)
        Me.ServiceId4Label.Name = "lblServicioExID4"
        Me.ServiceId4Label.Size = New System.Drawing.Size(93, 35)
        Me.ServiceId4Label.TabIndex = 16
        Me.ServiceId4Label.Text = "xxx"
        Me.ServiceId4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceId4Label.Visible = False
        '
        'ServiceStatus5Label
        '
        Me.ServiceStatus5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceStatus5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceStatus5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceStatus5Label.Location = New System.Drawing.Point(10, 212)
        Me.ServiceStatus5Label.Name = "lblServicioExEstado5"
        Me.ServiceStatus5Label.Size = New System.Drawing.Size(104, 35)
        Me.ServiceStatus5Label.TabIndex = 25
        Me.ServiceStatus5Label.Text = "xxx"
        Me.ServiceStatus5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceStatus5Label.Visible = False
        '
        'ServiceLimit5Label
        '
        Me.ServiceLimit5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceLimit5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceLimit5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceLimit5Label.Location = New System.Drawing.Point(709, 212)
        Me.ServiceLimit5Label.Name = "lblServicioExLimite5"
        Me.ServiceLimit5Label.Size = New System.Drawing.Size(125, 35)
        Me.ServiceLimit5Label.TabIndex = 24
        Me.ServiceLimit5Label.Text = "xxx"
        Me.ServiceLimit5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceLimit5Label.Visible = False
        '
        'ServiceDescription5Label
        '
        Me.ServiceDescription5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceDescription5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceDescription5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceDescription5Label.Location = New System.Drawing.Point(470, 212)
        Me.ServiceDescription5Label.Name = "lblServicioExDescripcion5"
        Me.ServiceDescription5Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceDescription5Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceDescription5Label.TabIndex = 23
        Me.ServiceDescription5Label.Text = "xxx"
        Me.ServiceDescription5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceDescription5Label.Visible = False
        '
        'ServiceIdDescription5Label
        '
        Me.ServiceIdDescription5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceIdDescription5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceIdDescription5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceIdDescription5Label.Location = New System.Drawing.Point(233, 212)
        Me.ServiceIdDescription5Label.Name = "lblServicioExID_descrip5"
        Me.ServiceIdDescription5Label.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ServiceIdDescription5Label.Size = New System.Drawing.Size(227, 35)
        Me.ServiceIdDescription5Label.TabIndex = 22
        Me.ServiceIdDescription5Label.Text = "xxx"
        Me.ServiceIdDescription5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceIdDescription5Label.Visible = False
        '
        'ServiceId5Label
        '
        Me.ServiceId5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceId5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServiceId5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceId5Label.Location = New System.Drawing.Point(127, 212)
        Me.ServiceId5Label.Name = "lblServicioExID5"
        Me.ServiceId5Label.Size = New System.Drawing.Size(93, 35)
        Me.ServiceId5Label.TabIndex = 21
        Me.ServiceId5Label.Text = "xxx"
        Me.ServiceId5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceId5Label.Visible = False
        '
        'ValidateButton
        '
        Me.ValidateButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValidateButton.BackColor = System.Drawing.Color.Transparent
        Me.ValidateButton.ConHover = True
        Me.ValidateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ValidateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ValidateButton.Image = Nothing
        Me.ValidateButton.Location = New System.Drawing.Point(470, 14)
        Me.ValidateButton.Name = "cmdValidar"
        Me.ValidateButton.Size = New System.Drawing.Size(163, 41)
        Me.ValidateButton.TabIndex = 22
        Me.ValidateButton.Text = "xxx"
        Me.ValidateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LimitHeaderLabel
        '
        Me.LimitHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.LimitHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitHeaderLabel.Location = New System.Drawing.Point(709, 11)
        Me.LimitHeaderLabel.Name = "lblServicioExLimite"
        Me.LimitHeaderLabel.Size = New System.Drawing.Size(128, 23)
        Me.LimitHeaderLabel.TabIndex = 26
        Me.LimitHeaderLabel.Text = "xxx"
        Me.LimitHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusHeaderLabel
        '
        Me.StatusHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusHeaderLabel.Location = New System.Drawing.Point(10, 11)
        Me.StatusHeaderLabel.Name = "lblServicioExEstado"
        Me.StatusHeaderLabel.Size = New System.Drawing.Size(106, 23)
        Me.StatusHeaderLabel.TabIndex = 27
        Me.StatusHeaderLabel.Text = "xxx"
        Me.StatusHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IdHeaderLabel
        '
        Me.IdHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdHeaderLabel.Location = New System.Drawing.Point(127, 11)
        Me.IdHeaderLabel.Name = "lblServicioExID"
        Me.IdHeaderLabel.Size = New System.Drawing.Size(95, 23)
        Me.IdHeaderLabel.TabIndex = 28
        Me.IdHeaderLabel.Text = "xxx"
        Me.IdHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IdDescriptionHeaderLabel
        '
        Me.IdDescriptionHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdDescriptionHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdDescriptionHeaderLabel.Location = New System.Drawing.Point(233, 11)
        Me.IdDescriptionHeaderLabel.Name = "lblServicioExID_descrip"
        Me.IdDescriptionHeaderLabel.Size = New System.Drawing.Size(225, 23)
        Me.IdDescriptionHeaderLabel.TabIndex = 29
        Me.IdDescriptionHeaderLabel.Text = "xxx"
        Me.IdDescriptionHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DescriptionHeaderLabel
        '
        Me.DescriptionHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionHeaderLabel.Location = New System.Drawing.Point(470, 11)
        Me.DescriptionHeaderLabel.Name = "lblServicioExDescripcion"
        Me.DescriptionHeaderLabel.Size = New System.Drawing.Size(230, 23)
        Me.DescriptionHeaderLabel.TabIndex = 30
        Me.DescriptionHeaderLabel.Text = "xxx"
        Me.DescriptionHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExtendedServicesInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(850, 336)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormInfoServiciosExtendidos"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents ServiceId1Label As Label
    Friend WithEvents ServiceStatus1Label As Label
    Friend WithEvents ServiceLimit1Label As Label
    Friend WithEvents ServiceDescription1Label As Label
    Friend WithEvents ServiceIdDescription1Label As Label
    Friend WithEvents ServiceStatus5Label As Label
    Friend WithEvents ServiceLimit5Label As Label
    Friend WithEvents ServiceDescription5Label As Label
    Friend WithEvents ServiceIdDescription5Label As Label
    Friend WithEvents ServiceId5Label As Label
    Friend WithEvents ServiceStatus4Label As Label
    Friend WithEvents ServiceLimit4Label As Label
    Friend WithEvents ServiceDescription4Label As Label
    Friend WithEvents ServiceIdDescription4Label As Label
    Friend WithEvents ServiceId4Label As Label
    Friend WithEvents ServiceStatus3Label As Label
    Friend WithEvents ServiceLimit3Label As Label
    Friend WithEvents ServiceDescription3Label As Label
    Friend WithEvents ServiceIdDescription3Label As Label
    Friend WithEvents ServiceId3Label As Label
    Friend WithEvents ServiceStatus2Label As Label
    Friend WithEvents ServiceLimit2Label As Label
    Friend WithEvents ServiceDescription2Label As Label
    Friend WithEvents ServiceIdDescription2Label As Label
    Friend WithEvents ServiceId2Label As Label
    Friend WithEvents ValidateButton As CapaRecursos.BotonNaranja
    Friend WithEvents DescriptionHeaderLabel As Label
    Friend WithEvents IdDescriptionHeaderLabel As Label
    Friend WithEvents IdHeaderLabel As Label
    Friend WithEvents StatusHeaderLabel As Label
    Friend WithEvents LimitHeaderLabel As Label
End Class
