<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrinterWizardPage
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SearchNetworkButton = New CapaUtil.TellaNoBotonClick()
        Me.TicketPrinterCombo = New CapaUtil.TellaNoEditorCombo()
        Me.KitchenSearchButton1 = New CapaUtil.TellaNoBotonClick()
        Me.KitchenPrinterCombo1 = New CapaUtil.TellaNoEditorCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KitchenSearchButton2 = New CapaUtil.TellaNoBotonClick()
        Me.KitchenPrinterCombo2 = New CapaUtil.TellaNoEditorCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KitchenPrinter2NameText = New CapaUtil.TellaNoEditorTexto()
        Me.TicketPrinterNameText = New CapaUtil.TellaNoEditorTexto()
        Me.KitchenPrinter1NameText = New CapaUtil.TellaNoEditorTexto()
        Me.ResourcesDataSet = New CapaDatosCocina.DSRecursosRed()
        Me.ResourcesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TicketPrinterCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitchenPrinterCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitchenPrinterCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitchenPrinter2NameText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketPrinterNameText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitchenPrinter1NameText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(24, 18)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(131, 20)
        Me.TitleLabel.TabIndex = 7
        Me.TitleLabel.Text = "Titulo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(877, 18)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Introduzca el nombre de la impresora que va a utilizar para emitir los tickets y " & _
    "seleccione la impresora en el sistema operativo."
        '
        'SearchNetworkButton
        '
        Me.SearchNetworkButton.CausesValidation = False
        Me.SearchNetworkButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchNetworkButton.Location = New System.Drawing.Point(800, 97)
        Me.SearchNetworkButton.Name = "BuscarEnRed"
        Me.SearchNetworkButton.Size = New System.Drawing.Size(97, 26)
        Me.SearchNetworkButton.TabIndex = 95
        Me.SearchNetworkButton.TabStop = False
        Me.SearchNetworkButton.Text = "Buscar en red"
        Me.SearchNetworkButton.UseVisualStyleBackColor = True
        '
        'TicketPrinterCombo
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.TicketPrinterCombo.Appearance = Appearance1
        Me.TicketPrinterCombo.BackColor = System.Drawing.Color.White
        Me.TicketPrinterCombo.DataSource = Me.ResourcesBindingSource
        Me.TicketPrinterCombo.DisplayMember = "Recurso"
        Me.TicketPrinterCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.TicketPrinterCombo.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.TicketPrinterCombo.Location = New System.Drawing.Point(381, 97)
        Me.TicketPrinterCombo.MaxDropDownItems = 15
        Me.TicketPrinterCombo.Name = "nAsignacionTickets"
        Me.TicketPrinterCombo.Size = New System.Drawing.Size(413, 26)
        Me.TicketPrinterCombo.TabIndex = 94
        '
        'KitchenSearchButton1
        '
        Me.KitchenSearchButton1.CausesValidation = False
        Me.KitchenSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KitchenSearchButton1.Location = New System.Drawing.Point(800, 231)
        Me.KitchenSearchButton1.Name = "BuscarEnRedCocina1"
        Me.KitchenSearchButton1.Size = New System.Drawing.Size(97, 26)
        Me.KitchenSearchButton1.TabIndex = 100
        Me.KitchenSearchButton1.TabStop = False
        Me.KitchenSearchButton1.Text = "Buscar en red"
        Me.KitchenSearchButton1.UseVisualStyleBackColor = True
        '
        'KitchenPrinterCombo1
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.KitchenPrinterCombo1.Appearance = Appearance2
        Me.KitchenPrinterCombo1.BackColor = System.Drawing.Color.White
        Me.KitchenPrinterCombo1.DataSource = Me.ResourcesBindingSource
        Me.KitchenPrinterCombo1.DisplayMember = "Recurso"
        Me.KitchenPrinterCombo1.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.KitchenPrinterCombo1.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.KitchenPrinterCombo1.Location = New System.Drawing.Point(381, 231)
        Me.KitchenPrinterCombo1.MaxDropDownItems = 15
        Me.KitchenPrinterCombo1.Name = "nAsignacionCocina1"
        Me.KitchenPrinterCombo1.Size = New System.Drawing.Size(413, 26)
        Me.KitchenPrinterCombo1.TabIndex = 99
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(873, 44)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "Si va a trabajar con impresoras de cocina, introduzca el nombre de la impresora q" & _
    "ue va a utilizar y seleccione la impresora en el sistema operativo. (1ª Impresor" & _
    "a de cocina)"
        '
        'KitchenSearchButton2
        '
        Me.KitchenSearchButton2.CausesValidation = False
        Me.KitchenSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KitchenSearchButton2.Location = New System.Drawing.Point(800, 360)
        Me.KitchenSearchButton2.Name = "BuscarEnRedCocina2"
        Me.KitchenSearchButton2.Size = New System.Drawing.Size(97, 26)
        Me.KitchenSearchButton2.TabIndex = 105
        Me.KitchenSearchButton2.TabStop = False
        Me.KitchenSearchButton2.Text = "Buscar en red"
        Me.KitchenSearchButton2.UseVisualStyleBackColor = True
        '
        'KitchenPrinterCombo2
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.KitchenPrinterCombo2.Appearance = Appearance3
        Me.KitchenPrinterCombo2.BackColor = System.Drawing.Color.White
        Me.KitchenPrinterCombo2.DataSource = Me.ResourcesBindingSource
        Me.KitchenPrinterCombo2.DisplayMember = "Recurso"
        Me.KitchenPrinterCombo2.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.KitchenPrinterCombo2.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.KitchenPrinterCombo2.Location = New System.Drawing.Point(381, 360)
        Me.KitchenPrinterCombo2.MaxDropDownItems = 15
        Me.KitchenPrinterCombo2.Name = "nAsignacionCocina2"
        Me.KitchenPrinterCombo2.Size = New System.Drawing.Size(413, 26)
        Me.KitchenPrinterCombo2.TabIndex = 104
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(873, 44)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Si va a trabajar con impresoras de cocina, introduzca el nombre de la impresora q" & _
    "ue va a utilizar y seleccione la impresora en el sistema operativo. (2ª Impresor" & _
    "a de cocina)"
        '
        'KitchenPrinter2NameText
        '
        Me.KitchenPrinter2NameText.Location = New System.Drawing.Point(27, 360)
        Me.KitchenPrinter2NameText.Name = "nImpreCocina2Nombre"
        Me.KitchenPrinter2NameText.Size = New System.Drawing.Size(348, 27)
        Me.KitchenPrinter2NameText.TabIndex = 107
        '
        'TicketPrinterNameText
        '
        Me.TicketPrinterNameText.Location = New System.Drawing.Point(27, 97)
        Me.TicketPrinterNameText.Name = "nImpreTicket"
        Me.TicketPrinterNameText.Size = New System.Drawing.Size(348, 27)
        Me.TicketPrinterNameText.TabIndex = 108
        '
        'KitchenPrinter1NameText
        '
        Me.KitchenPrinter1NameText.Location = New System.Drawing.Point(27, 231)
        Me.KitchenPrinter1NameText.Name = "nImpreCocina1Nombre"
        Me.KitchenPrinter1NameText.Size = New System.Drawing.Size(348, 27)
        Me.KitchenPrinter1NameText.TabIndex = 109
        '
        'ResourcesDataSet
        '
        Me.ResourcesDataSet.DataSetName = "DSRecursosRed"
        Me.ResourcesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ResourcesBindingSource
        '
        Me.ResourcesBindingSource.DataMember = "RecursosRed"
        Me.ResourcesBindingSource.DataSource = Me.ResourcesDataSet
        '
        'PrinterWizardPage
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.KitchenPrinter1NameText)
        Me.Controls.Add(Me.TicketPrinterNameText)
        Me.Controls.Add(Me.KitchenPrinter2NameText)
        Me.Controls.Add(Me.KitchenSearchButton2)
        Me.Controls.Add(Me.KitchenPrinterCombo2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.KitchenSearchButton1)
        Me.Controls.Add(Me.KitchenPrinterCombo1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SearchNetworkButton)
        Me.Controls.Add(Me.TicketPrinterCombo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TitleLabel)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PaginaWizardImpresoras"
        Me.Size = New System.Drawing.Size(916, 523)
        CType(Me.TicketPrinterCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitchenPrinterCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitchenPrinterCombo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitchenPrinter2NameText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketPrinterNameText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitchenPrinter1NameText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SearchNetworkButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TicketPrinterCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents KitchenSearchButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents KitchenPrinterCombo1 As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KitchenSearchButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents KitchenPrinterCombo2 As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KitchenPrinter2NameText As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TicketPrinterNameText As CapaUtil.TellaNoEditorTexto
    Friend WithEvents KitchenPrinter1NameText As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ResourcesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResourcesDataSet As CapaDatosCocina.DSRecursosRed

End Class
