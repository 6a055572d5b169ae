<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommandTestForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AutomaticDrawerButton = New System.Windows.Forms.Button()
        Me.SpecialDrawerConfigButton = New System.Windows.Forms.Button()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.SecondTabPage = New System.Windows.Forms.TabPage()
        Me.FiscalCoreButton = New System.Windows.Forms.Button()
        Me.VerifactuFcrButton = New System.Windows.Forms.Button()
        Me.TicketBaiTestButton = New System.Windows.Forms.Button()
        Me.CoverManagerTestButton = New System.Windows.Forms.Button()
        Me.CyteviaTestButton = New System.Windows.Forms.Button()
        Me.CoverManagerRestaurantsButton = New System.Windows.Forms.Button()
        Me.MinimizeAppButton = New System.Windows.Forms.Button()
        Me.DistributorValidButton = New System.Windows.Forms.Button()
        Me.ImageResizeButton = New System.Windows.Forms.Button()
        Me.ExtendedSubscriptionIdButton = New System.Windows.Forms.Button()
        Me.GenerateExceptionButton = New System.Windows.Forms.Button()
        Me.PaymentHeaderLookupButton = New System.Windows.Forms.Button()
        Me.UnlockTerminalButton = New System.Windows.Forms.Button()
        Me.LockTerminalButton = New System.Windows.Forms.Button()
        Me.NewTpvItemsButton = New System.Windows.Forms.Button()
        Me.ExtendedServiceButton = New System.Windows.Forms.Button()
        Me.ProximityBraceletButton = New System.Windows.Forms.Button()
        Me.CheckDatasetSyncButton = New System.Windows.Forms.Button()
        Me.WebLinkButton = New System.Windows.Forms.Button()
        Me.Epelsa2Button = New System.Windows.Forms.Button()
        Me.Epelsa1Button = New System.Windows.Forms.Button()
        Me.PdfDocumentButton = New System.Windows.Forms.Button()
        Me.GirNetButton = New System.Windows.Forms.Button()
        Me.SyncTestButton = New System.Windows.Forms.Button()
        Me.LocalConfigButton = New System.Windows.Forms.Button()
        Me.HotelClientsButton = New System.Windows.Forms.Button()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.SiiButton = New System.Windows.Forms.Button()
        Me.HallSubreportListButton = New System.Windows.Forms.Button()
        Me.VatShiftListButton = New System.Windows.Forms.Button()
        Me.VatListButton = New System.Windows.Forms.Button()
        Me.SelectionListButton = New System.Windows.Forms.Button()
        Me.MtoTpvButton = New System.Windows.Forms.Button()
        Me.GetVersionButton = New System.Windows.Forms.Button()
        Me.ZoneTableAdapter = New CapaDatos_Gestion.DsZonasFacturacionTableAdapters.Zonas_FacturacionTableAdapter()
        Me.MainTabControl.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'AutomaticDrawerButton
        '
        Me.AutomaticDrawerButton.Location = New System.Drawing.Point(20, 21)
        Me.AutomaticDrawerButton.Name = "btnCashlogyConnector"
        Me.AutomaticDrawerButton.Size = New System.Drawing.Size(182, 40)
        Me.AutomaticDrawerButton.TabIndex = 0
        Me.AutomaticDrawerButton.Text = "CAJÓN AUTOMÁTICO"
        Me.AutomaticDrawerButton.UseVisualStyleBackColor = True
        '
        'SpecialDrawerConfigButton
        '
        Me.SpecialDrawerConfigButton.Location = New System.Drawing.Point(19, 66)
        Me.SpecialDrawerConfigButton.Name = "ConfigCajonEspecial"
        Me.SpecialDrawerConfigButton.Size = New System.Drawing.Size(182, 40)
        Me.SpecialDrawerConfigButton.TabIndex = 1
        Me.SpecialDrawerConfigButton.Text = "CAJÓN ESPECIAL"
        Me.SpecialDrawerConfigButton.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.SecondTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(10, 9)
        Me.MainTabControl.Name = "TabControl1"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(1067, 504)
        Me.MainTabControl.TabIndex = 5
        '
        'SecondTabPage
        '
        Me.SecondTabPage.Controls.Add(Me.FiscalCoreButton)
        Me.SecondTabPage.Controls.Add(Me.VerifactuFcrButton)
        Me.SecondTabPage.Controls.Add(Me.TicketBaiTestButton)
        Me.SecondTabPage.Controls.Add(Me.CoverManagerTestButton)
        Me.SecondTabPage.Controls.Add(Me.CyteviaTestButton)
        Me.SecondTabPage.Controls.Add(Me.CoverManagerRestaurantsButton)
        Me.SecondTabPage.Controls.Add(Me.MinimizeAppButton)
        Me.SecondTabPage.Controls.Add(Me.DistributorValidButton)
        Me.SecondTabPage.Controls.Add(Me.ImageResizeButton)
        Me.SecondTabPage.Controls.Add(Me.ExtendedSubscriptionIdButton)
        Me.SecondTabPage.Controls.Add(Me.GenerateExceptionButton)
        Me.SecondTabPage.Controls.Add(Me.PaymentHeaderLookupButton)
        Me.SecondTabPage.Controls.Add(Me.UnlockTerminalButton)
        Me.SecondTabPage.Controls.Add(Me.LockTerminalButton)
        Me.SecondTabPage.Controls.Add(Me.NewTpvItemsButton)
        Me.SecondTabPage.Controls.Add(Me.ExtendedServiceButton)
        Me.SecondTabPage.Controls.Add(Me.ProximityBraceletButton)
        Me.SecondTabPage.Controls.Add(Me.CheckDatasetSyncButton)
        Me.SecondTabPage.Controls.Add(Me.WebLinkButton)
        Me.SecondTabPage.Controls.Add(Me.Epelsa2Button)
        Me.SecondTabPage.Controls.Add(Me.Epelsa1Button)
        Me.SecondTabPage.Controls.Add(Me.PdfDocumentButton)
        Me.SecondTabPage.Controls.Add(Me.GirNetButton)
        Me.SecondTabPage.Controls.Add(Me.SyncTestButton)
        Me.SecondTabPage.Controls.Add(Me.LocalConfigButton)
        Me.SecondTabPage.Controls.Add(Me.HotelClientsButton)
        Me.SecondTabPage.Controls.Add(Me.InfoLabel)
        Me.SecondTabPage.Controls.Add(Me.SiiButton)
        Me.SecondTabPage.Controls.Add(Me.HallSubreportListButton)
        Me.SecondTabPage.Controls.Add(Me.VatShiftListButton)
        Me.SecondTabPage.Controls.Add(Me.VatListButton)
        Me.SecondTabPage.Controls.Add(Me.SelectionListButton)
        Me.SecondTabPage.Controls.Add(Me.MtoTpvButton)
        Me.SecondTabPage.Controls.Add(Me.GetVersionButton)
        Me.SecondTabPage.Controls.Add(Me.SpecialDrawerConfigButton)
        Me.SecondTabPage.Controls.Add(Me.AutomaticDrawerButton)
        Me.SecondTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SecondTabPage.Name = "TabPage2"
        Me.SecondTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondTabPage.Size = New System.Drawing.Size(1059, 478)
        Me.SecondTabPage.TabIndex = 1
        Me.SecondTabPage.Text = "TabPage2"
        Me.SecondTabPage.UseVisualStyleBackColor = True
        '
        'FiscalCoreButton
        '
        Me.FiscalCoreButton.BackColor = System.Drawing.Color.Transparent
        Me.FiscalCoreButton.ForeColor = System.Drawing.Color.DarkRed
        Me.FiscalCoreButton.Location = New System.Drawing.Point(427, 370)
        Me.FiscalCoreButton.Name = "btnFiscalCore"
        Me.FiscalCoreButton.Size = New System.Drawing.Size(182, 40)
        Me.FiscalCoreButton.TabIndex = 41
        Me.FiscalCoreButton.Text = "FISCAL CORE"
        Me.FiscalCoreButton.UseVisualStyleBackColor = False
        '
        'VerifactuFcrButton
        '
        Me.VerifactuFcrButton.Location = New System.Drawing.Point(852, 425)
        Me.VerifactuFcrButton.Name = "VerifactuFCR"
        Me.VerifactuFcrButton.Size = New System.Drawing.Size(182, 40)
        Me.VerifactuFcrButton.TabIndex = 40
        Me.VerifactuFcrButton.Text = "Verifactu FCR"
        Me.VerifactuFcrButton.UseVisualStyleBackColor = True
        '
        'TicketBaiTestButton
        '
        Me.TicketBaiTestButton.Location = New System.Drawing.Point(226, 369)
        Me.TicketBaiTestButton.Name = "btnTicketBAI_test"
        Me.TicketBaiTestButton.Size = New System.Drawing.Size(182, 40)
        Me.TicketBaiTestButton.TabIndex = 39
        Me.TicketBaiTestButton.Text = "TicketBAI TEST"
        Me.TicketBaiTestButton.UseVisualStyleBackColor = True
        '
        'CoverManagerTestButton
        '
        Me.CoverManagerTestButton.Location = New System.Drawing.Point(27, 370)
        Me.CoverManagerTestButton.Name = "btnCoverManagerTEST"
        Me.CoverManagerTestButton.Size = New System.Drawing.Size(182, 40)
        Me.CoverManagerTestButton.TabIndex = 38
        Me.CoverManagerTestButton.Text = "CoverManager TEST"
        Me.CoverManagerTestButton.UseVisualStyleBackColor = True
        '
        'CyteviaTestButton
        '
        Me.CyteviaTestButton.BackColor = System.Drawing.Color.Transparent
        Me.CyteviaTestButton.ForeColor = System.Drawing.Color.Black
        Me.CyteviaTestButton.Location = New System.Drawing.Point(224, 323)
        Me.CyteviaTestButton.Name = "btnTestCytevia"
        Me.CyteviaTestButton.Size = New System.Drawing.Size(182, 40)
        Me.CyteviaTestButton.TabIndex = 37
        Me.CyteviaTestButton.Text = "Test comando Cytevia"
        Me.CyteviaTestButton.UseVisualStyleBackColor = False
        '
        'CoverManagerRestaurantsButton
        '
        Me.CoverManagerRestaurantsButton.Location = New System.Drawing.Point(28, 322)
        Me.CoverManagerRestaurantsButton.Name = "btnCoverManagerListaRestaurantes"
        Me.CoverManagerRestaurantsButton.Size = New System.Drawing.Size(182, 40)
        Me.CoverManagerRestaurantsButton.TabIndex = 36
        Me.CoverManagerRestaurantsButton.Text = "Cover Manager Lista Restaurantes"
        Me.CoverManagerRestaurantsButton.UseVisualStyleBackColor = True
        '
        'MinimizeAppButton
        '
        Me.MinimizeAppButton.Location = New System.Drawing.Point(623, 376)
        Me.MinimizeAppButton.Name = "cmdMinimizarAplicacion"
        Me.MinimizeAppButton.Size = New System.Drawing.Size(182, 40)
        Me.MinimizeAppButton.TabIndex = 35
        Me.MinimizeAppButton.Text = "MINIMIZAR APLICACIÓN"
        Me.MinimizeAppButton.UseVisualStyleBackColor = True
        '
        'DistributorValidButton
        '
        Me.DistributorValidButton.Location = New System.Drawing.Point(849, 376)
        Me.DistributorValidButton.Name = "cmdDistribuidorValido"
        Me.DistributorValidButton.Size = New System.Drawing.Size(182, 40)
        Me.DistributorValidButton.TabIndex = 34
        Me.DistributorValidButton.Text = "DistribuidorValido"
        Me.DistributorValidButton.UseVisualStyleBackColor = True
        '
        'ImageResizeButton
        '
        Me.ImageResizeButton.Location = New System.Drawing.Point(624, 329)
        Me.ImageResizeButton.Name = "btn_Imagenes"
        Me.ImageResizeButton.Size = New System.Drawing.Size(182, 40)
        Me.ImageResizeButton.TabIndex = 33
        Me.ImageResizeButton.Text = "Redimensionado imágenes"
        Me.ImageResizeButton.UseVisualStyleBackColor = True
        '
        'ExtendedSubscriptionIdButton
        '
        Me.ExtendedSubscriptionIdButton.Location = New System.Drawing.Point(849, 325)
        Me.ExtendedSubscriptionIdButton.Name = "btnSubscripcionExtendidaID"
        Me.ExtendedSubscriptionIdButton.Size = New System.Drawing.Size(182, 40)
        Me.ExtendedSubscriptionIdButton.TabIndex = 32
        Me.ExtendedSubscriptionIdButton.Text = "Subscripcion Extendida ID"
        Me.ExtendedSubscriptionIdButton.UseVisualStyleBackColor = True
        '
        'GenerateExceptionButton
        '
        Me.GenerateExceptionButton.BackColor = System.Drawing.Color.Transparent
        Me.GenerateExceptionButton.Location = New System.Drawing.Point(848, 275)
        Me.GenerateExceptionButton.Name = "btnGenerarExcepcion"
        Me.GenerateExceptionButton.Size = New System.Drawing.Size(182, 40)
        Me.GenerateExceptionButton.TabIndex = 31
        Me.GenerateExceptionButton.Text = "Generar Excepción"
        Me.GenerateExceptionButton.UseVisualStyleBackColor = False
        '
        'PaymentHeaderLookupButton
        '
        Me.PaymentHeaderLookupButton.Location = New System.Drawing.Point(851, 222)
        Me.PaymentHeaderLookupButton.Name = "btnLocalizadorCobrosCabecera"
        Me.PaymentHeaderLookupButton.Size = New System.Drawing.Size(182, 40)
        Me.PaymentHeaderLookupButton.TabIndex = 30
        Me.PaymentHeaderLookupButton.Text = "Localizador Cobros Cabecera"
        Me.PaymentHeaderLookupButton.UseVisualStyleBackColor = True
        '
        'UnlockTerminalButton
        '
        Me.UnlockTerminalButton.Location = New System.Drawing.Point(621, 265)
        Me.UnlockTerminalButton.Name = "BtnDesbloquearTerminal"
        Me.UnlockTerminalButton.Size = New System.Drawing.Size(182, 40)
        Me.UnlockTerminalButton.TabIndex = 29
        Me.UnlockTerminalButton.Text = "DESBLOQUEAR TERMINAL"
        Me.UnlockTerminalButton.UseVisualStyleBackColor = True
        '
        'LockTerminalButton
        '
        Me.LockTerminalButton.Location = New System.Drawing.Point(621, 221)
        Me.LockTerminalButton.Name = "BtnBloquearTerminal"
        Me.LockTerminalButton.Size = New System.Drawing.Size(182, 40)
        Me.LockTerminalButton.TabIndex = 28
        Me.LockTerminalButton.Text = "BLOQUEAR TERMINAL"
        Me.LockTerminalButton.UseVisualStyleBackColor = True
        '
        'NewTpvItemsButton
        '
        Me.NewTpvItemsButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NewTpvItemsButton.Location = New System.Drawing.Point(845, 160)
        Me.NewTpvItemsButton.Name = "BtnNewTPV"
        Me.NewTpvItemsButton.Size = New System.Drawing.Size(182, 40)
        Me.NewTpvItemsButton.TabIndex = 26
        Me.NewTpvItemsButton.Text = "ARTÍCULOS NEW TPV"
        Me.NewTpvItemsButton.UseVisualStyleBackColor = False
        '
        'ExtendedServiceButton
        '
        Me.ExtendedServiceButton.Location = New System.Drawing.Point(846, 117)
        Me.ExtendedServiceButton.Name = "btn_ServicioExtendido"
        Me.ExtendedServiceButton.Size = New System.Drawing.Size(182, 40)
        Me.ExtendedServiceButton.TabIndex = 25
        Me.ExtendedServiceButton.Text = "Servicio Extendido"
        Me.ExtendedServiceButton.UseVisualStyleBackColor = True
        '
        'ProximityBraceletButton
        '
        Me.ProximityBraceletButton.Location = New System.Drawing.Point(846, 68)
        Me.ProximityBraceletButton.Name = "btnPatronPulseraProximidad"
        Me.ProximityBraceletButton.Size = New System.Drawing.Size(182, 40)
        Me.ProximityBraceletButton.TabIndex = 24
        Me.ProximityBraceletButton.Text = "Patrón Pulsera Proximidad"
        Me.ProximityBraceletButton.UseVisualStyleBackColor = True
        '
        'CheckDatasetSyncButton
        '
        Me.CheckDatasetSyncButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckDatasetSyncButton.ForeColor = System.Drawing.Color.White
        Me.CheckDatasetSyncButton.Location = New System.Drawing.Point(845, 21)
        Me.CheckDatasetSyncButton.Name = "btnCheckDatasetSync"
        Me.CheckDatasetSyncButton.Size = New System.Drawing.Size(182, 40)
        Me.CheckDatasetSyncButton.TabIndex = 23
        Me.CheckDatasetSyncButton.Text = "CHECK DATASET SYNC"
        Me.CheckDatasetSyncButton.UseVisualStyleBackColor = False
        '
        'WebLinkButton
        '
        Me.WebLinkButton.Location = New System.Drawing.Point(621, 118)
        Me.WebLinkButton.Name = "btnWebLinkFormat"
        Me.WebLinkButton.Size = New System.Drawing.Size(122, 40)
        Me.WebLinkButton.TabIndex = 22
        Me.WebLinkButton.Text = "WebLink Encriptado"
        Me.WebLinkButton.UseVisualStyleBackColor = True
        '
        'Epelsa2Button
        '
        Me.Epelsa2Button.Location = New System.Drawing.Point(620, 73)
        Me.Epelsa2Button.Name = "btnEPELSA2"
        Me.Epelsa2Button.Size = New System.Drawing.Size(122, 40)
        Me.Epelsa2Button.TabIndex = 21
        Me.Epelsa2Button.Text = "EPELSA 2"
        Me.Epelsa2Button.UseVisualStyleBackColor = True
        '
        'Epelsa1Button
        '
        Me.Epelsa1Button.Location = New System.Drawing.Point(619, 26)
        Me.Epelsa1Button.Name = "btnEPELSA1"
        Me.Epelsa1Button.Size = New System.Drawing.Size(122, 40)
        Me.Epelsa1Button.TabIndex = 20
        Me.Epelsa1Button.Text = "EPELSA 1"
        Me.Epelsa1Button.UseVisualStyleBackColor = True
        '
        'PdfDocumentButton
        '
        Me.PdfDocumentButton.BackColor = System.Drawing.Color.Transparent
        Me.PdfDocumentButton.Location = New System.Drawing.Point(410, 268)
        Me.PdfDocumentButton.Name = "btnDocumentoPDF"
        Me.PdfDocumentButton.Size = New System.Drawing.Size(182, 40)
        Me.PdfDocumentButton.TabIndex = 19
        Me.PdfDocumentButton.Text = "Generar PDF"
        Me.PdfDocumentButton.UseVisualStyleBackColor = False
        '
        'GirNetButton
        '
        Me.GirNetButton.BackColor = System.Drawing.Color.Transparent
        Me.GirNetButton.ForeColor = System.Drawing.Color.Black
        Me.GirNetButton.Location = New System.Drawing.Point(622, 162)
        Me.GirNetButton.Name = "btnGirNET"
        Me.GirNetButton.Size = New System.Drawing.Size(180, 40)
        Me.GirNetButton.TabIndex = 18
        Me.GirNetButton.Text = "GirNET MAPAL"
        Me.GirNetButton.UseVisualStyleBackColor = False
        '
        'SyncTestButton
        '
        Me.SyncTestButton.BackColor = System.Drawing.Color.Transparent
        Me.SyncTestButton.Location = New System.Drawing.Point(222, 268)
        Me.SyncTestButton.Name = "btnTestSincronizacion"
        Me.SyncTestButton.Size = New System.Drawing.Size(182, 40)
        Me.SyncTestButton.TabIndex = 18
        Me.SyncTestButton.Text = "TEST SINCRONIZACIÓN"
        Me.SyncTestButton.UseVisualStyleBackColor = False
        '
        'LocalConfigButton
        '
        Me.LocalConfigButton.Location = New System.Drawing.Point(412, 211)
        Me.LocalConfigButton.Name = "Button2"
        Me.LocalConfigButton.Size = New System.Drawing.Size(182, 40)
        Me.LocalConfigButton.TabIndex = 17
        Me.LocalConfigButton.Text = "CONFIGURACIÓN LOCAL  RUSO"
        Me.LocalConfigButton.UseVisualStyleBackColor = True
        '
        'HotelClientsButton
        '
        Me.HotelClientsButton.Location = New System.Drawing.Point(217, 213)
        Me.HotelClientsButton.Name = "btnTraspasoClientesHotel"
        Me.HotelClientsButton.Size = New System.Drawing.Size(182, 40)
        Me.HotelClientsButton.TabIndex = 16
        Me.HotelClientsButton.Text = "CLIENTES HOTEL"
        Me.HotelClientsButton.UseVisualStyleBackColor = True
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Location = New System.Drawing.Point(65, 295)
        Me.InfoLabel.Name = "Label1"
        Me.InfoLabel.Size = New System.Drawing.Size(39, 13)
        Me.InfoLabel.TabIndex = 15
        Me.InfoLabel.Text = "Label1"
        '
        'SiiButton
        '
        Me.SiiButton.BackColor = System.Drawing.Color.Transparent
        Me.SiiButton.Location = New System.Drawing.Point(20, 215)
        Me.SiiButton.Name = "btnSII"
        Me.SiiButton.Size = New System.Drawing.Size(182, 40)
        Me.SiiButton.TabIndex = 11
        Me.SiiButton.Text = "===  SII  ==="
        Me.SiiButton.UseVisualStyleBackColor = False
        '
        'HallSubreportListButton
        '
        Me.HallSubreportListButton.Location = New System.Drawing.Point(410, 150)
        Me.HallSubreportListButton.Name = "btnListadoSalonesSubreport"
        Me.HallSubreportListButton.Size = New System.Drawing.Size(182, 40)
        Me.HallSubreportListButton.TabIndex = 10
        Me.HallSubreportListButton.Text = "LISTADO SALONES SUBREPORTS"
        Me.HallSubreportListButton.UseVisualStyleBackColor = True
        '
        'VatShiftListButton
        '
        Me.VatShiftListButton.Location = New System.Drawing.Point(217, 149)
        Me.VatShiftListButton.Name = "btnListadoIVATURNOS"
        Me.VatShiftListButton.Size = New System.Drawing.Size(182, 40)
        Me.VatShiftListButton.TabIndex = 9
        Me.VatShiftListButton.Text = "LISTADO IVA TURNOS"
        Me.VatShiftListButton.UseVisualStyleBackColor = True
        '
        'VatListButton
        '
        Me.VatListButton.Location = New System.Drawing.Point(19, 148)
        Me.VatListButton.Name = "btnListadoIVA"
        Me.VatListButton.Size = New System.Drawing.Size(182, 40)
        Me.VatListButton.TabIndex = 8
        Me.VatListButton.Text = "LISTADO IVA"
        Me.VatListButton.UseVisualStyleBackColor = True
        '
        'SelectionListButton
        '
        Me.SelectionListButton.Location = New System.Drawing.Point(425, 20)
        Me.SelectionListButton.Name = "Button1"
        Me.SelectionListButton.Size = New System.Drawing.Size(182, 40)
        Me.SelectionListButton.TabIndex = 7
        Me.SelectionListButton.Text = "LISTA SELECCIÓN"
        Me.SelectionListButton.UseVisualStyleBackColor = True
        '
        'MtoTpvButton
        '
        Me.MtoTpvButton.Location = New System.Drawing.Point(234, 64)
        Me.MtoTpvButton.Name = "btnMtoEnTPV"
        Me.MtoTpvButton.Size = New System.Drawing.Size(182, 40)
        Me.MtoTpvButton.TabIndex = 6
        Me.MtoTpvButton.Text = "Mto. en TPV"
        Me.MtoTpvButton.UseVisualStyleBackColor = True
        '
        'GetVersionButton
        '
        Me.GetVersionButton.Location = New System.Drawing.Point(233, 20)
        Me.GetVersionButton.Name = "BtnGetversion"
        Me.GetVersionButton.Size = New System.Drawing.Size(182, 40)
        Me.GetVersionButton.TabIndex = 5
        Me.GetVersionButton.Text = "wsGetversion"
        Me.GetVersionButton.UseVisualStyleBackColor = True
        '
        'ZoneTableAdapter
        '
        Me.ZoneTableAdapter.ClearBeforeFill = True
        '
        'CommandTestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1202, 566)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "FormPruebas_Tester"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormPruebas_Tester"
        Me.MainTabControl.ResumeLayout(False)
        Me.SecondTabPage.ResumeLayout(False)
        Me.SecondTabPage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AutomaticDrawerButton As Button
    Friend WithEvents SpecialDrawerConfigButton As Button
    Friend WithEvents MainTabControl As TabControl
    Friend WithEvents SecondTabPage As TabPage
    Friend WithEvents GetVersionButton As Button
    Friend WithEvents MtoTpvButton As Button
    Friend WithEvents SelectionListButton As Button
    Friend WithEvents VatListButton As Button
    Friend WithEvents VatShiftListButton As Button
    Friend WithEvents HallSubreportListButton As Button
    Friend WithEvents SiiButton As Button
    Friend WithEvents InfoLabel As Label
    Friend WithEvents HotelClientsButton As Button
    Friend WithEvents LocalConfigButton As Button
    Friend WithEvents SyncTestButton As Button
    Friend WithEvents GirNetButton As Button
    Friend WithEvents PdfDocumentButton As Button
    Friend WithEvents Epelsa1Button As Button
    Friend WithEvents Epelsa2Button As Button
    Friend WithEvents ZoneTableAdapter As CapaDatos_Gestion.DsZonasFacturacionTableAdapters.Zonas_FacturacionTableAdapter
    Friend WithEvents WebLinkButton As Button
    Friend WithEvents CheckDatasetSyncButton As Button
    Friend WithEvents ProximityBraceletButton As Button
    Friend WithEvents ExtendedServiceButton As Button
    Friend WithEvents NewTpvItemsButton As Button
    Friend WithEvents LockTerminalButton As Button
    Friend WithEvents UnlockTerminalButton As Button
    Friend WithEvents PaymentHeaderLookupButton As Button
    Friend WithEvents GenerateExceptionButton As Button
    Friend WithEvents ExtendedSubscriptionIdButton As Button
    Friend WithEvents ImageResizeButton As Button
    Friend WithEvents DistributorValidButton As Button
    Friend WithEvents MinimizeAppButton As Button
    Friend WithEvents CoverManagerRestaurantsButton As Button
    Friend WithEvents CyteviaTestButton As Button
    Friend WithEvents CoverManagerTestButton As Button
    Friend WithEvents TicketBaiTestButton As Button
    Friend WithEvents VerifactuFcrButton As Button
    Friend WithEvents FiscalCoreButton As Button
End Class
