<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TransportAgenciesButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.CustomersButton = New System.Windows.Forms.Button()
        Me.ZonesButton = New System.Windows.Forms.Button()
        Me.RepresentativesButton = New System.Windows.Forms.Button()
        Me.RemittanceTypesButton = New System.Windows.Forms.Button()
        Me.CustomerTypesButton = New System.Windows.Forms.Button()
        Me.OrdersButton = New System.Windows.Forms.Button()
        Me.RatesButton = New System.Windows.Forms.Button()
        Me.ArticleTypesButton = New System.Windows.Forms.Button()
        Me.BrandsButton = New System.Windows.Forms.Button()
        Me.DeliveryNotesButton = New System.Windows.Forms.Button()
        Me.QuotesButton = New System.Windows.Forms.Button()
        Me.InvoicesButton = New System.Windows.Forms.Button()
        Me.InvoicingByDateButton = New System.Windows.Forms.Button()
        Me.InvoicingBySelectionButton = New System.Windows.Forms.Button()
        Me.PaymentMethodsButton = New System.Windows.Forms.Button()
        Me.RemittancesButton = New System.Windows.Forms.Button()
        Me.CollectionsButton = New System.Windows.Forms.Button()
        Me.CccButton = New System.Windows.Forms.Button()
        Me.ScheduledOrdersButton = New System.Windows.Forms.Button()
        Me.CommercialCustomersButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.TransportAgenciesButton.Location = New System.Drawing.Point(40, 25)
        Me.TransportAgenciesButton.Name = "Button1"
        Me.TransportAgenciesButton.Size = New System.Drawing.Size(178, 33)
        Me.TransportAgenciesButton.TabIndex = 0
        Me.TransportAgenciesButton.Text = "Agencias de Transporte"
        Me.TransportAgenciesButton.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.ExitButton.Location = New System.Drawing.Point(708, 394)
        Me.ExitButton.Name = "Button2"
        Me.ExitButton.Size = New System.Drawing.Size(117, 33)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.CustomersButton.Location = New System.Drawing.Point(243, 25)
        Me.CustomersButton.Name = "Button3"
        Me.CustomersButton.Size = New System.Drawing.Size(178, 33)
        Me.CustomersButton.TabIndex = 2
        Me.CustomersButton.Text = "Clientes"
        Me.CustomersButton.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.ZonesButton.Location = New System.Drawing.Point(40, 64)
        Me.ZonesButton.Name = "Button4"
        Me.ZonesButton.Size = New System.Drawing.Size(178, 33)
        Me.ZonesButton.TabIndex = 3
        Me.ZonesButton.Text = "Zonas"
        Me.ZonesButton.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.RepresentativesButton.Location = New System.Drawing.Point(40, 103)
        Me.RepresentativesButton.Name = "Button5"
        Me.RepresentativesButton.Size = New System.Drawing.Size(178, 33)
        Me.RepresentativesButton.TabIndex = 4
        Me.RepresentativesButton.Text = "Representantes"
        Me.RepresentativesButton.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.RemittanceTypesButton.Location = New System.Drawing.Point(40, 142)
        Me.RemittanceTypesButton.Name = "Button6"
        Me.RemittanceTypesButton.Size = New System.Drawing.Size(178, 33)
        Me.RemittanceTypesButton.TabIndex = 5
        Me.RemittanceTypesButton.Text = "Tipos de Remesas"
        Me.RemittanceTypesButton.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.CustomerTypesButton.Location = New System.Drawing.Point(40, 181)
        Me.CustomerTypesButton.Name = "Button7"
        Me.CustomerTypesButton.Size = New System.Drawing.Size(178, 33)
        Me.CustomerTypesButton.TabIndex = 6
        Me.CustomerTypesButton.Text = "Tipos de Clientes"
        Me.CustomerTypesButton.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.OrdersButton.Location = New System.Drawing.Point(243, 217)
        Me.OrdersButton.Name = "Button8"
        Me.OrdersButton.Size = New System.Drawing.Size(178, 33)
        Me.OrdersButton.TabIndex = 7
        Me.OrdersButton.Text = "Pedidos"
        Me.OrdersButton.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.RatesButton.Location = New System.Drawing.Point(40, 259)
        Me.RatesButton.Name = "Button9"
        Me.RatesButton.Size = New System.Drawing.Size(178, 33)
        Me.RatesButton.TabIndex = 8
        Me.RatesButton.Text = "Tarifas"
        Me.RatesButton.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.ArticleTypesButton.Location = New System.Drawing.Point(243, 64)
        Me.ArticleTypesButton.Name = "Button10"
        Me.ArticleTypesButton.Size = New System.Drawing.Size(178, 33)
        Me.ArticleTypesButton.TabIndex = 9
        Me.ArticleTypesButton.Text = "Tipos de Artículos"
        Me.ArticleTypesButton.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.BrandsButton.Location = New System.Drawing.Point(243, 103)
        Me.BrandsButton.Name = "Button11"
        Me.BrandsButton.Size = New System.Drawing.Size(178, 33)
        Me.BrandsButton.TabIndex = 10
        Me.BrandsButton.Text = "Marcas"
        Me.BrandsButton.UseVisualStyleBackColor = True
        '
        'Albaranes
        '
        Me.DeliveryNotesButton.Location = New System.Drawing.Point(243, 142)
        Me.DeliveryNotesButton.Name = "Albaranes"
        Me.DeliveryNotesButton.Size = New System.Drawing.Size(178, 33)
        Me.DeliveryNotesButton.TabIndex = 11
        Me.DeliveryNotesButton.Text = "Albaranes"
        Me.DeliveryNotesButton.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.QuotesButton.Location = New System.Drawing.Point(243, 259)
        Me.QuotesButton.Name = "Button12"
        Me.QuotesButton.Size = New System.Drawing.Size(178, 33)
        Me.QuotesButton.TabIndex = 12
        Me.QuotesButton.Text = "Presupuestos"
        Me.QuotesButton.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.InvoicesButton.Location = New System.Drawing.Point(468, 114)
        Me.InvoicesButton.Name = "Button13"
        Me.InvoicesButton.Size = New System.Drawing.Size(178, 33)
        Me.InvoicesButton.TabIndex = 13
        Me.InvoicesButton.Text = "Facturas"
        Me.InvoicesButton.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.InvoicingByDateButton.Location = New System.Drawing.Point(468, 25)
        Me.InvoicingByDateButton.Name = "Button14"
        Me.InvoicingByDateButton.Size = New System.Drawing.Size(178, 33)
        Me.InvoicingByDateButton.TabIndex = 14
        Me.InvoicingByDateButton.Text = "Facturacion x Fechas"
        Me.InvoicingByDateButton.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.InvoicingBySelectionButton.Location = New System.Drawing.Point(468, 64)
        Me.InvoicingBySelectionButton.Name = "Button15"
        Me.InvoicingBySelectionButton.Size = New System.Drawing.Size(178, 33)
        Me.InvoicingBySelectionButton.TabIndex = 15
        Me.InvoicingBySelectionButton.Text = "Facturacion x Seleccion"
        Me.InvoicingBySelectionButton.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.PaymentMethodsButton.Location = New System.Drawing.Point(40, 217)
        Me.PaymentMethodsButton.Name = "Button16"
        Me.PaymentMethodsButton.Size = New System.Drawing.Size(178, 33)
        Me.PaymentMethodsButton.TabIndex = 16
        Me.PaymentMethodsButton.Text = "Medios de Cobros"
        Me.PaymentMethodsButton.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.RemittancesButton.Location = New System.Drawing.Point(468, 167)
        Me.RemittancesButton.Name = "Button17"
        Me.RemittancesButton.Size = New System.Drawing.Size(178, 33)
        Me.RemittancesButton.TabIndex = 17
        Me.RemittancesButton.Text = "Remesas"
        Me.RemittancesButton.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.CollectionsButton.Location = New System.Drawing.Point(468, 217)
        Me.CollectionsButton.Name = "Button18"
        Me.CollectionsButton.Size = New System.Drawing.Size(178, 33)
        Me.CollectionsButton.TabIndex = 18
        Me.CollectionsButton.Text = "Cobros"
        Me.CollectionsButton.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.CccButton.Location = New System.Drawing.Point(468, 260)
        Me.CccButton.Name = "Button19"
        Me.CccButton.Size = New System.Drawing.Size(178, 33)
        Me.CccButton.TabIndex = 19
        Me.CccButton.Text = "CCC"
        Me.CccButton.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.ScheduledOrdersButton.Location = New System.Drawing.Point(40, 357)
        Me.ScheduledOrdersButton.Name = "Button20"
        Me.ScheduledOrdersButton.Size = New System.Drawing.Size(178, 33)
        Me.ScheduledOrdersButton.TabIndex = 20
        Me.ScheduledOrdersButton.Text = "Pedidos Programados"
        Me.ScheduledOrdersButton.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.CommercialCustomersButton.Location = New System.Drawing.Point(820, 25)
        Me.CommercialCustomersButton.Name = "Button21"
        Me.CommercialCustomersButton.Size = New System.Drawing.Size(178, 33)
        Me.CommercialCustomersButton.TabIndex = 21
        Me.CommercialCustomersButton.Text = "Clientes Comercio"
        Me.CommercialCustomersButton.UseVisualStyleBackColor = True
        '
        'FormPruebaGestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 453)
        Me.Controls.Add(Me.CommercialCustomersButton)
        Me.Controls.Add(Me.ScheduledOrdersButton)
        Me.Controls.Add(Me.CccButton)
        Me.Controls.Add(Me.CollectionsButton)
        Me.Controls.Add(Me.RemittancesButton)
        Me.Controls.Add(Me.PaymentMethodsButton)
        Me.Controls.Add(Me.InvoicingBySelectionButton)
        Me.Controls.Add(Me.InvoicingByDateButton)
        Me.Controls.Add(Me.InvoicesButton)
        Me.Controls.Add(Me.QuotesButton)
        Me.Controls.Add(Me.DeliveryNotesButton)
        Me.Controls.Add(Me.BrandsButton)
        Me.Controls.Add(Me.ArticleTypesButton)
        Me.Controls.Add(Me.RatesButton)
        Me.Controls.Add(Me.OrdersButton)
        Me.Controls.Add(Me.CustomerTypesButton)
        Me.Controls.Add(Me.RemittanceTypesButton)
        Me.Controls.Add(Me.RepresentativesButton)
        Me.Controls.Add(Me.ZonesButton)
        Me.Controls.Add(Me.CustomersButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.TransportAgenciesButton)
        Me.Name = "FormPruebaGestion"
        Me.Text = "FormPruebaFats"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TransportAgenciesButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents CustomersButton As System.Windows.Forms.Button
    Friend WithEvents ZonesButton As System.Windows.Forms.Button
    Friend WithEvents RepresentativesButton As System.Windows.Forms.Button
    Friend WithEvents RemittanceTypesButton As System.Windows.Forms.Button
    Friend WithEvents CustomerTypesButton As System.Windows.Forms.Button
    Friend WithEvents OrdersButton As System.Windows.Forms.Button
    Friend WithEvents RatesButton As System.Windows.Forms.Button
    Friend WithEvents ArticleTypesButton As System.Windows.Forms.Button
    Friend WithEvents BrandsButton As System.Windows.Forms.Button
    Friend WithEvents DeliveryNotesButton As System.Windows.Forms.Button
    Friend WithEvents QuotesButton As System.Windows.Forms.Button
    Friend WithEvents InvoicesButton As System.Windows.Forms.Button
    Friend WithEvents InvoicingByDateButton As System.Windows.Forms.Button
    Friend WithEvents InvoicingBySelectionButton As System.Windows.Forms.Button
    Friend WithEvents PaymentMethodsButton As System.Windows.Forms.Button
    Friend WithEvents RemittancesButton As System.Windows.Forms.Button
    Friend WithEvents CollectionsButton As System.Windows.Forms.Button
    Friend WithEvents CccButton As System.Windows.Forms.Button
    Friend WithEvents ScheduledOrdersButton As System.Windows.Forms.Button
    Friend WithEvents CommercialCustomersButton As Button
End Class
