<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BreakdownTestForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'Nota: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BreakdownButton = New CapaUtil.TellaNoBotonClick()
        Me.Base1Label = New System.Windows.Forms.Label()
        Me.VatType1Label = New System.Windows.Forms.Label()
        Me.Vat1Label = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TotalWithVat1Label = New System.Windows.Forms.Label()
        Me.TotalWithVat2Label = New System.Windows.Forms.Label()
        Me.Vat2Label = New System.Windows.Forms.Label()
        Me.VatType2Label = New System.Windows.Forms.Label()
        Me.Base2Label = New System.Windows.Forms.Label()
        Me.TotalWithVat3Label = New System.Windows.Forms.Label()
        Me.Vat3Label = New System.Windows.Forms.Label()
        Me.VatType3Label = New System.Windows.Forms.Label()
        Me.Base3Label = New System.Windows.Forms.Label()
        Me.TotalWithVat4Label = New System.Windows.Forms.Label()
        Me.Vat4Label = New System.Windows.Forms.Label()
        Me.VatType4Label = New System.Windows.Forms.Label()
        Me.Base4Label = New System.Windows.Forms.Label()
        Me.TotalWithVat5Label = New System.Windows.Forms.Label()
        Me.Vat5Label = New System.Windows.Forms.Label()
        Me.VatType5Label = New System.Windows.Forms.Label()
        Me.Base5Label = New System.Windows.Forms.Label()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.VatTotalLabel = New System.Windows.Forms.Label()
        Me.BaseTotalLabel = New System.Windows.Forms.Label()
        Me.LinesTestButton = New CapaUtil.TellaNoBotonClick()
        Me.TotalWithSurchargeLabel = New System.Windows.Forms.Label()
        Me.TotalSurchargeLabel = New System.Windows.Forms.Label()
        Me.TotalWithSurcharge5Label = New System.Windows.Forms.Label()
        Me.Surcharge5Label = New System.Windows.Forms.Label()
        Me.SurchargeType5Label = New System.Windows.Forms.Label()
        Me.TotalWithSurcharge4Label = New System.Windows.Forms.Label()
        Me.Surcharge4Label = New System.Windows.Forms.Label()
        Me.SurchargeType4Label = New System.Windows.Forms.Label()
        Me.TotalWithSurcharge3Label = New System.Windows.Forms.Label()
        Me.Surcharge3Label = New System.Windows.Forms.Label()
        Me.SurchargeType3Label = New System.Windows.Forms.Label()
        Me.TotalWithSurcharge2Label = New System.Windows.Forms.Label()
        Me.Surcharge2Label = New System.Windows.Forms.Label()
        Me.SurchargeType2Label = New System.Windows.Forms.Label()
        Me.TotalWithSurcharge1Label = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Surcharge1Label = New System.Windows.Forms.Label()
        Me.SurchargeType1Label = New System.Windows.Forms.Label()
        Me.SurchargeButton = New CapaUtil.TellaNoBotonClick()
        Me.FineBreakdownButton = New CapaUtil.TellaNoBotonClick()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BreakdownButton
        '
        Me.BreakdownButton.Location = New System.Drawing.Point(31, 380)
        Me.BreakdownButton.Name = "cmdPrueba"
        Me.BreakdownButton.Size = New System.Drawing.Size(122, 48)
        Me.BreakdownButton.TabIndex = 0
        Me.BreakdownButton.Text = "PRUEBA  DESGLOSE!"
        Me.BreakdownButton.UseVisualStyleBackColor = True
        '
        'Base1Label
        '
        Me.Base1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Base1Label.Location = New System.Drawing.Point(27, 50)
        Me.Base1Label.Name = "LblBase1"
        Me.Base1Label.Size = New System.Drawing.Size(75, 17)
        Me.Base1Label.TabIndex = 2
        Me.Base1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VatType1Label
        '
        Me.VatType1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VatType1Label.Location = New System.Drawing.Point(108, 50)
        Me.VatType1Label.Name = "lblTipoIva1"
        Me.VatType1Label.Size = New System.Drawing.Size(75, 17)
        Me.VatType1Label.TabIndex = 3
        Me.VatType1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat1Label
        '
        Me.Vat1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Vat1Label.Location = New System.Drawing.Point(189, 50)
        Me.Vat1Label.Name = "lblIva1"
        Me.Vat1Label.Size = New System.Drawing.Size(75, 17)
        Me.Vat1Label.TabIndex = 4
        Me.Vat1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(27, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Base"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(108, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "%IVA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(189, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "IVA"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(270, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 17)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "TOTAL"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithVat1Label
        '
        Me.TotalWithVat1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithVat1Label.Location = New System.Drawing.Point(270, 50)
        Me.TotalWithVat1Label.Name = "lblTotalConIva1"
        Me.TotalWithVat1Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithVat1Label.TabIndex = 9
        Me.TotalWithVat1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithVat2Label
        '
        Me.TotalWithVat2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithVat2Label.Location = New System.Drawing.Point(270, 76)
        Me.TotalWithVat2Label.Name = "lblTotalConIva2"
        Me.TotalWithVat2Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithVat2Label.TabIndex = 13
        Me.TotalWithVat2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat2Label
        '
        Me.Vat2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Vat2Label.Location = New System.Drawing.Point(189, 76)
        Me.Vat2Label.Name = "lblIva2"
        Me.Vat2Label.Size = New System.Drawing.Size(75, 17)
        Me.Vat2Label.TabIndex = 12
        Me.Vat2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VatType2Label
        '
        Me.VatType2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VatType2Label.Location = New System.Drawing.Point(108, 76)
        Me.VatType2Label.Name = "lblTipoIva2"
        Me.VatType2Label.Size = New System.Drawing.Size(75, 17)
        Me.VatType2Label.TabIndex = 11
        Me.VatType2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Base2Label
        '
        Me.Base2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Base2Label.Location = New System.Drawing.Point(27, 76)
        Me.Base2Label.Name = "LblBase2"
        Me.Base2Label.Size = New System.Drawing.Size(75, 17)
        Me.Base2Label.TabIndex = 10
        Me.Base2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithVat3Label
        '
        Me.TotalWithVat3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithVat3Label.Location = New System.Drawing.Point(270, 103)
        Me.TotalWithVat3Label.Name = "lblTotalConIva3"
        Me.TotalWithVat3Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithVat3Label.TabIndex = 17
        Me.TotalWithVat3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat3Label
        '
        Me.Vat3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Vat3Label.Location = New System.Drawing.Point(189, 103)
        Me.Vat3Label.Name = "lblIva3"
        Me.Vat3Label.Size = New System.Drawing.Size(75, 17)
        Me.Vat3Label.TabIndex = 16
        Me.Vat3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VatType3Label
        '
        Me.VatType3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VatType3Label.Location = New System.Drawing.Point(108, 103)
        Me.VatType3Label.Name = "lblTipoIva3"
        Me.VatType3Label.Size = New System.Drawing.Size(75, 17)
        Me.VatType3Label.TabIndex = 15
        Me.VatType3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Base3Label
        '
        Me.Base3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Base3Label.Location = New System.Drawing.Point(27, 103)
        Me.Base3Label.Name = "LblBase3"
        Me.Base3Label.Size = New System.Drawing.Size(75, 17)
        Me.Base3Label.TabIndex = 14
        Me.Base3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithVat4Label
        '
        Me.TotalWithVat4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithVat4Label.Location = New System.Drawing.Point(270, 130)
        Me.TotalWithVat4Label.Name = "lblTotalConIva4"
        Me.TotalWithVat4Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithVat4Label.TabIndex = 21
        Me.TotalWithVat4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat4Label
        '
        Me.Vat4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Vat4Label.Location = New System.Drawing.Point(189, 130)
        Me.Vat4Label.Name = "lblIva4"
        Me.Vat4Label.Size = New System.Drawing.Size(75, 17)
        Me.Vat4Label.TabIndex = 20
        Me.Vat4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VatType4Label
        '
        Me.VatType4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VatType4Label.Location = New System.Drawing.Point(108, 130)
        Me.VatType4Label.Name = "lblTipoIva4"
        Me.VatType4Label.Size = New System.Drawing.Size(75, 17)
        Me.VatType4Label.TabIndex = 19
        Me.VatType4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Base4Label
        '
        Me.Base4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Base4Label.Location = New System.Drawing.Point(27, 130)
        Me.Base4Label.Name = "LblBase4"
        Me.Base4Label.Size = New System.Drawing.Size(75, 17)
        Me.Base4Label.TabIndex = 18
        Me.Base4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithVat5Label
        '
        Me.TotalWithVat5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithVat5Label.Location = New System.Drawing.Point(270, 156)
        Me.TotalWithVat5Label.Name = "lblTotalConIva5"
        Me.TotalWithVat5Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithVat5Label.TabIndex = 25
        Me.TotalWithVat5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat5Label
        '
        Me.Vat5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Vat5Label.Location = New System.Drawing.Point(189, 156)
        Me.Vat5Label.Name = "lblIva5"
        Me.Vat5Label.Size = New System.Drawing.Size(75, 17)
        Me.Vat5Label.TabIndex = 24
        Me.Vat5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VatType5Label
        '
        Me.VatType5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VatType5Label.Location = New System.Drawing.Point(108, 156)
        Me.VatType5Label.Name = "lblTipoIva5"
        Me.VatType5Label.Size = New System.Drawing.Size(75, 17)
        Me.VatType5Label.TabIndex = 23
        Me.VatType5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Base5Label
        '
        Me.Base5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Base5Label.Location = New System.Drawing.Point(27, 156)
        Me.Base5Label.Name = "LblBase5"
        Me.Base5Label.Size = New System.Drawing.Size(75, 17)
        Me.Base5Label.TabIndex = 22
        Me.Base5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalLabel.Location = New System.Drawing.Point(270, 183)
        Me.TotalLabel.Name = "lblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(75, 17)
        Me.TotalLabel.TabIndex = 29
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VatTotalLabel
        '
        Me.VatTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.VatTotalLabel.Location = New System.Drawing.Point(189, 183)
        Me.VatTotalLabel.Name = "lblIvaTotal"
        Me.VatTotalLabel.Size = New System.Drawing.Size(75, 17)
        Me.VatTotalLabel.TabIndex = 28
        Me.VatTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BaseTotalLabel
        '
        Me.BaseTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BaseTotalLabel.Location = New System.Drawing.Point(27, 183)
        Me.BaseTotalLabel.Name = "LblBaseTotal"
        Me.BaseTotalLabel.Size = New System.Drawing.Size(75, 17)
        Me.BaseTotalLabel.TabIndex = 26
        Me.BaseTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinesTestButton
        '
        Me.LinesTestButton.Location = New System.Drawing.Point(361, 381)
        Me.LinesTestButton.Name = "Button1"
        Me.LinesTestButton.Size = New System.Drawing.Size(122, 48)
        Me.LinesTestButton.TabIndex = 30
        Me.LinesTestButton.Text = "PRUEBA  LÍNEAS"
        Me.LinesTestButton.UseVisualStyleBackColor = True
        '
        'TotalWithSurchargeLabel
        '
        Me.TotalWithSurchargeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalWithSurchargeLabel.Location = New System.Drawing.Point(555, 183)
        Me.TotalWithSurchargeLabel.Name = "lblTotalConIvaRE"
        Me.TotalWithSurchargeLabel.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithSurchargeLabel.TabIndex = 50
        Me.TotalWithSurchargeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalSurchargeLabel
        '
        Me.TotalSurchargeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalSurchargeLabel.Location = New System.Drawing.Point(474, 183)
        Me.TotalSurchargeLabel.Name = "lblTotalRE"
        Me.TotalSurchargeLabel.Size = New System.Drawing.Size(75, 17)
        Me.TotalSurchargeLabel.TabIndex = 49
        Me.TotalSurchargeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithSurcharge5Label
        '
        Me.TotalWithSurcharge5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithSurcharge5Label.Location = New System.Drawing.Point(555, 156)
        Me.TotalWithSurcharge5Label.Name = "lblTotalConIvaRE5"
        Me.TotalWithSurcharge5Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithSurcharge5Label.TabIndex = 48
        Me.TotalWithSurcharge5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Surcharge5Label
        '
        Me.Surcharge5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Surcharge5Label.Location = New System.Drawing.Point(474, 156)
        Me.Surcharge5Label.Name = "lblRE5"
        Me.Surcharge5Label.Size = New System.Drawing.Size(75, 17)
        Me.Surcharge5Label.TabIndex = 47
        Me.Surcharge5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargeType5Label
        '
        Me.SurchargeType5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurchargeType5Label.Location = New System.Drawing.Point(393, 156)
        Me.SurchargeType5Label.Name = "lblTipoRE5"
        Me.SurchargeType5Label.Size = New System.Drawing.Size(75, 17)
        Me.SurchargeType5Label.TabIndex = 46
        Me.SurchargeType5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithSurcharge4Label
        '
        Me.TotalWithSurcharge4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithSurcharge4Label.Location = New System.Drawing.Point(555, 130)
        Me.TotalWithSurcharge4Label.Name = "lblTotalConIvaRE4"
        Me.TotalWithSurcharge4Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithSurcharge4Label.TabIndex = 45
        Me.TotalWithSurcharge4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Surcharge4Label
        '
        Me.Surcharge4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Surcharge4Label.Location = New System.Drawing.Point(474, 130)
        Me.Surcharge4Label.Name = "lblRE4"
        Me.Surcharge4Label.Size = New System.Drawing.Size(75, 17)
        Me.Surcharge4Label.TabIndex = 44
        Me.Surcharge4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargeType4Label
        '
        Me.SurchargeType4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurchargeType4Label.Location = New System.Drawing.Point(393, 130)
        Me.SurchargeType4Label.Name = "lblTipoRE4"
        Me.SurchargeType4Label.Size = New System.Drawing.Size(75, 17)
        Me.SurchargeType4Label.TabIndex = 43
        Me.SurchargeType4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithSurcharge3Label
        '
        Me.TotalWithSurcharge3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithSurcharge3Label.Location = New System.Drawing.Point(555, 103)
        Me.TotalWithSurcharge3Label.Name = "lblTotalConIvaRE3"
        Me.TotalWithSurcharge3Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithSurcharge3Label.TabIndex = 42
        Me.TotalWithSurcharge3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Surcharge3Label
        '
        Me.Surcharge3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Surcharge3Label.Location = New System.Drawing.Point(474, 103)
        Me.Surcharge3Label.Name = "lblRE3"
        Me.Surcharge3Label.Size = New System.Drawing.Size(75, 17)
        Me.Surcharge3Label.TabIndex = 41
        Me.Surcharge3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargeType3Label
        '
        Me.SurchargeType3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurchargeType3Label.Location = New System.Drawing.Point(393, 103)
        Me.SurchargeType3Label.Name = "lblTipoRE3"
        Me.SurchargeType3Label.Size = New System.Drawing.Size(75, 17)
        Me.SurchargeType3Label.TabIndex = 40
        Me.SurchargeType3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithSurcharge2Label
        '
        Me.TotalWithSurcharge2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithSurcharge2Label.Location = New System.Drawing.Point(555, 76)
        Me.TotalWithSurcharge2Label.Name = "lblTotalConIvaRE2"
        Me.TotalWithSurcharge2Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithSurcharge2Label.TabIndex = 39
        Me.TotalWithSurcharge2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Surcharge2Label
        '
        Me.Surcharge2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Surcharge2Label.Location = New System.Drawing.Point(474, 76)
        Me.Surcharge2Label.Name = "lblRE2"
        Me.Surcharge2Label.Size = New System.Drawing.Size(75, 17)
        Me.Surcharge2Label.TabIndex = 38
        Me.Surcharge2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargeType2Label
        '
        Me.SurchargeType2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurchargeType2Label.Location = New System.Drawing.Point(393, 76)
        Me.SurchargeType2Label.Name = "lblTipoRE2"
        Me.SurchargeType2Label.Size = New System.Drawing.Size(75, 17)
        Me.SurchargeType2Label.TabIndex = 37
        Me.SurchargeType2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWithSurcharge1Label
        '
        Me.TotalWithSurcharge1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalWithSurcharge1Label.Location = New System.Drawing.Point(555, 50)
        Me.TotalWithSurcharge1Label.Name = "lblTotalConIvaRE1"
        Me.TotalWithSurcharge1Label.Size = New System.Drawing.Size(75, 17)
        Me.TotalWithSurcharge1Label.TabIndex = 36
        Me.TotalWithSurcharge1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(555, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 17)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "T. CON RE"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(474, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 17)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "RE"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(393, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 17)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "%RE"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Surcharge1Label
        '
        Me.Surcharge1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Surcharge1Label.Location = New System.Drawing.Point(474, 50)
        Me.Surcharge1Label.Name = "lblRE1"
        Me.Surcharge1Label.Size = New System.Drawing.Size(75, 17)
        Me.Surcharge1Label.TabIndex = 32
        Me.Surcharge1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargeType1Label
        '
        Me.SurchargeType1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurchargeType1Label.Location = New System.Drawing.Point(393, 50)
        Me.SurchargeType1Label.Name = "lblTipoRE1"
        Me.SurchargeType1Label.Size = New System.Drawing.Size(75, 17)
        Me.SurchargeType1Label.TabIndex = 31
        Me.SurchargeType1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargeButton
        '
        Me.SurchargeButton.Location = New System.Drawing.Point(496, 382)
        Me.SurchargeButton.Name = "BtnRecargo"
        Me.SurchargeButton.Size = New System.Drawing.Size(122, 48)
        Me.SurchargeButton.TabIndex = 51
        Me.SurchargeButton.Text = "PRUEBA  RECARGO"
        Me.SurchargeButton.UseVisualStyleBackColor = True
        '
        'FineBreakdownButton
        '
        Me.FineBreakdownButton.Location = New System.Drawing.Point(164, 380)
        Me.FineBreakdownButton.Name = "cmdDesgloseFino"
        Me.FineBreakdownButton.Size = New System.Drawing.Size(122, 48)
        Me.FineBreakdownButton.TabIndex = 52
        Me.FineBreakdownButton.Text = "PRUEBA  DESGLOSE FINO!"
        Me.FineBreakdownButton.UseVisualStyleBackColor = True
        '
        'InfoLabel
        '
        Me.InfoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoLabel.Location = New System.Drawing.Point(91, 232)
        Me.InfoLabel.Name = "lblInfo"
        Me.InfoLabel.Size = New System.Drawing.Size(426, 121)
        Me.InfoLabel.TabIndex = 53
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BreakdownTestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 458)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.FineBreakdownButton)
        Me.Controls.Add(Me.SurchargeButton)
        Me.Controls.Add(Me.TotalWithSurchargeLabel)
        Me.Controls.Add(Me.TotalSurchargeLabel)
        Me.Controls.Add(Me.TotalWithSurcharge5Label)
        Me.Controls.Add(Me.Surcharge5Label)
        Me.Controls.Add(Me.SurchargeType5Label)
        Me.Controls.Add(Me.TotalWithSurcharge4Label)
        Me.Controls.Add(Me.Surcharge4Label)
        Me.Controls.Add(Me.SurchargeType4Label)
        Me.Controls.Add(Me.TotalWithSurcharge3Label)
        Me.Controls.Add(Me.Surcharge3Label)
        Me.Controls.Add(Me.SurchargeType3Label)
        Me.Controls.Add(Me.TotalWithSurcharge2Label)
        Me.Controls.Add(Me.Surcharge2Label)
        Me.Controls.Add(Me.SurchargeType2Label)
        Me.Controls.Add(Me.TotalWithSurcharge1Label)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Surcharge1Label)
        Me.Controls.Add(Me.SurchargeType1Label)
        Me.Controls.Add(Me.LinesTestButton)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.VatTotalLabel)
        Me.Controls.Add(Me.BaseTotalLabel)
        Me.Controls.Add(Me.TotalWithVat5Label)
        Me.Controls.Add(Me.Vat5Label)
        Me.Controls.Add(Me.VatType5Label)
        Me.Controls.Add(Me.Base5Label)
        Me.Controls.Add(Me.TotalWithVat4Label)
        Me.Controls.Add(Me.Vat4Label)
        Me.Controls.Add(Me.VatType4Label)
        Me.Controls.Add(Me.Base4Label)
        Me.Controls.Add(Me.TotalWithVat3Label)
        Me.Controls.Add(Me.Vat3Label)
        Me.Controls.Add(Me.VatType3Label)
        Me.Controls.Add(Me.Base3Label)
        Me.Controls.Add(Me.TotalWithVat2Label)
        Me.Controls.Add(Me.Vat2Label)
        Me.Controls.Add(Me.VatType2Label)
        Me.Controls.Add(Me.Base2Label)
        Me.Controls.Add(Me.TotalWithVat1Label)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Vat1Label)
        Me.Controls.Add(Me.VatType1Label)
        Me.Controls.Add(Me.Base1Label)
        Me.Controls.Add(Me.BreakdownButton)
        Me.Name = "FormPruebaFiscal"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BreakdownButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Base1Label As System.Windows.Forms.Label
    Friend WithEvents VatType1Label As System.Windows.Forms.Label
    Friend WithEvents Vat1Label As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TotalWithVat1Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithVat2Label As System.Windows.Forms.Label
    Friend WithEvents Vat2Label As System.Windows.Forms.Label
    Friend WithEvents VatType2Label As System.Windows.Forms.Label
    Friend WithEvents Base2Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithVat3Label As System.Windows.Forms.Label
    Friend WithEvents Vat3Label As System.Windows.Forms.Label
    Friend WithEvents VatType3Label As System.Windows.Forms.Label
    Friend WithEvents Base3Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithVat4Label As System.Windows.Forms.Label
    Friend WithEvents Vat4Label As System.Windows.Forms.Label
    Friend WithEvents VatType4Label As System.Windows.Forms.Label
    Friend WithEvents Base4Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithVat5Label As System.Windows.Forms.Label
    Friend WithEvents Vat5Label As System.Windows.Forms.Label
    Friend WithEvents VatType5Label As System.Windows.Forms.Label
    Friend WithEvents Base5Label As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents VatTotalLabel As System.Windows.Forms.Label
    Friend WithEvents BaseTotalLabel As System.Windows.Forms.Label
    Friend WithEvents LinesTestButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TotalWithSurchargeLabel As System.Windows.Forms.Label
    Friend WithEvents TotalSurchargeLabel As System.Windows.Forms.Label
    Friend WithEvents TotalWithSurcharge5Label As System.Windows.Forms.Label
    Friend WithEvents Surcharge5Label As System.Windows.Forms.Label
    Friend WithEvents SurchargeType5Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithSurcharge4Label As System.Windows.Forms.Label
    Friend WithEvents Surcharge4Label As System.Windows.Forms.Label
    Friend WithEvents SurchargeType4Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithSurcharge3Label As System.Windows.Forms.Label
    Friend WithEvents Surcharge3Label As System.Windows.Forms.Label
    Friend WithEvents SurchargeType3Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithSurcharge2Label As System.Windows.Forms.Label
    Friend WithEvents Surcharge2Label As System.Windows.Forms.Label
    Friend WithEvents SurchargeType2Label As System.Windows.Forms.Label
    Friend WithEvents TotalWithSurcharge1Label As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Surcharge1Label As System.Windows.Forms.Label
    Friend WithEvents SurchargeType1Label As System.Windows.Forms.Label
    Friend WithEvents SurchargeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FineBreakdownButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
End Class
