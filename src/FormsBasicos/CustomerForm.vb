' Sets up the customer maintenance screen on the shared form base. When the base raises its
' configuration events, the form attaches a CustomerMaintenance object, CustomerDataSet and two
' binding sources, then registers each editor and the employee grid's columns with the foco
' object. TraducirFormulario fills captions and list items from Traduc lookups by numeric key.
' ActivarTabla and RegisterFields are event handlers, so zFormBase decides when they run, while
' TraducirFormulario overrides the base method and calls it before writing its own text.
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Comunicaciones
Imports AlvaLio
Imports ControlFiscal
Imports System.Data.SqlClient
Imports Traducs.Traducs

Partial Public Class CustomerForm
    Inherits zFormBase
    ''' <summary>
    ''' These three are WithEvents fields, so handlers can attach to them with Handles. Tipo_Cliente
    ''' and Nombre_Fiscal_Largo are registered in RegisterFields; Label16 only receives its caption
    ''' in TraducirFormulario.
    ''' </summary>
    Friend WithEvents Tipo_Cliente As TellaNoEditorNumerico
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Fiscal_Largo As TellaNoEditorTexto

    ''' <summary>
    ''' The screen edits the customers (CapaDatosProcesos's CustomerMaintenance, as a simplified entry: it has no
    ''' payment, rate or tax fields to check) with their employees' lines (the grid).
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' The five Boolean arguments select how CustomerMaintenance is built. Changing any of them
        ' changes the maintenance object handed to the base configuration for this screen.
        c.Ref_Mto = New CapaDatosProcesos.CustomerMaintenance(True, False, False, False, True)
        c.Ref_DataSet = CustomerDataSet
        ' Both binding sources are registered with the same configuration object that holds the
        ' maintenance object and CustomerDataSet.
        c.AddBs(CustomerBindingSource)
        c.AddBs(PaymentBindingSource)
    End Sub

    ''' <summary>
    ''' Runs when the base raises cfg_OrdenControles. Each editor is passed to foco in turn,
    ''' sometimes with a TipoRes kind and a third value. Examples are Now for Fecha_Alta,
    ''' zSQL.FechaMinima() for the other dates and 0 or 1 for the option and list editors.
    ''' </summary>
    Private Sub RegisterFields(ByVal foco As zClsFoco) Handles Me.cfg_OrdenControles
        foco.Add(Codigo)
        foco.Add(Nombre_Fiscal)
        foco.Add(Codigo_Calle_SDO)
        foco.Add(Direccion)
        foco.Add(Numero_SDO)
        foco.Add(Codigo_Postal)
        foco.Add(Poblacion)
        foco.Add(Provincia)
        foco.Add(CodigoPaisResidencia_Cliente, , 0)
        foco.Add(TipoDocumento_Cliente, , 1)
        foco.Add(Nif)
        foco.Add(Tel_Fijo)
        foco.Add(Tel_Movil)
        foco.Add(Nombre_Fiscal_Largo)
        foco.Add(Observaciones)

        foco.Add(Codigo_Calle_Envio_SDO)
        foco.Add(Direccion_Envio_SDO)
        foco.Add(Numero_Envio_SDO)
        foco.Add(Codigo_Postal_Envio_SDO)
        foco.Add(Poblacion_Envio_SDO)
        foco.Add(Tel_Fijo_Envio_SDO)
        foco.Add(Tel_Movil_Envio_SDO)

        foco.Add(Nota_Ultimo_Pedido1_SDO)
        foco.Add(Nota_Ultimo_Pedido2_SDO)
        foco.Add(Nota_Ultimo_Pedido3_SDO)
        foco.Add(Nota_Ultimo_Pedido4_SDO)
        foco.Add(Nombre_Comercial)
        foco.Add(AliasEditor)
        foco.Add(Descuento, TipoRes.Porcentaje)
        foco.Add(Cuenta_PGC)
        foco.Add(Tipo_Precio, , 1)
        foco.Add(E_Mail)
        ' Now is read each time this handler runs, so Fecha_Alta receives the time of
        ' registration, not a fixed date.
        foco.Add(Fecha_Alta, TipoRes.FechaCorta, Now)
        foco.Add(Fecha_Nacimiento, TipoRes.FechaCorta, zSQL.FechaMinima())

        foco.Add(Tipo_Cliente)
        foco.Add(Cliente_Habitual)
        foco.Add(Aplicar_Tarifa_En_Venta)
        foco.Add(NoEnviar_Documentacion_Email)
        foco.Add(Enviar_Email_Publicidad)

        foco.Add(Numero_Identificacion_Local_TarjetasPrepago)
        foco.Add(Imp_Max_Credito, TipoRes.Precio)
        foco.Add(Credito)
        foco.Add(Avisar_Credito_Superado)
        foco.Add(No_Pend_Si_Credito_Superado)
        ' The grid is registered once with AddGrid, then column by column with AddGridR. The
        ' columns are identified by name strings, so a renamed data column must be renamed here
        ' too. Limite_Credito_Diario uses TipoRes.Precio, the same kind as Imp_Max_Credito.
        ' Codigo, Linea, Fecha and Importe are passed TipoRes.Ninguna.
        foco.AddGrid(CustomerGrid, TipoRes.GridEditable)
        foco.AddGridR(CustomerGrid, "Codigo", TipoRes.Ninguna)
        foco.AddGridR(CustomerGrid, "Linea", TipoRes.Ninguna)
        foco.AddGridR(CustomerGrid, "Empleado")
        foco.AddGridR(CustomerGrid, "Nombre")
        foco.AddGridR(CustomerGrid, "Limite_Credito_Diario", TipoRes.Precio)
        foco.AddGridR(CustomerGrid, "Fecha", TipoRes.Ninguna)
        foco.AddGridR(CustomerGrid, "Importe", TipoRes.Ninguna)

        foco.Add(Emitir_Fra_Por_Empleado)
        foco.Add(Deshabilitar_Sin_Empleado)
        foco.Add(Inicio_Cta_IBAN)
        foco.Add(BankAccountEditor)
        foco.Add(SepaBankEditor)
        foco.Add(SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto)
        foco.Add(SEPA_Estado_RecibosTellaNoEditorOption, , 1)
        foco.Add(SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck)
        foco.Add(SEPA_BICCMtoEditorTexto)
        foco.Add(SEPA_Codigo_PaisTellaNoEditorTexto)
        foco.Add(SepaActiveCheck)
        foco.Add(SepaReferenceEditor)
        foco.Add(SEPA_Fecha_MandatoTellaNoEditorFecha, TipoRes.FechaCorta)
        foco.Add(ActiveCheck)
        foco.Add(Nombre_BancoTellaNoEditorTexto)
        foco.Add(Direccion_BancoTellaNoEditorTexto)
        foco.Add(Poblacion_BancoTellaNoEditorTexto)
        foco.Add(Telefono_BancoTellaNoEditorTexto)
        foco.Add(EMail_BancoTellaNoEditorTexto)

        ' AccountingTotalLabel and ReferenceLabel are registered only when
        ' AppConfiguration.IsTpvEnabled() returns True. Otherwise foco never receives them.
        If AppConfiguration.IsTpvEnabled() Then
            foco.Add(AccountingTotalLabel)
            foco.Add(ReferenceLabel, , zSQL.FechaMinima())
        End If
        ' 0D is a Decimal literal, so PerfilNumeric's third value is Decimal rather than Integer.
        foco.Add(PerfilNumeric, , 0D)

        foco.Add(Cliente_Inactivo)
        foco.Add(Motivo_Cliente_Inactivo)
        foco.Add(Fecha_CaducidadTarjeta, TipoRes.FechaCorta, zSQL.FechaMinima())
    End Sub

    ''' <summary>
    ''' The base captions are set first, and the lines below then overwrite them. MainTab is indexed
    ''' from 0 up to 6, so it must hold at least seven tabs. Several controls share a key, for
    ''' example Label4 and Label5 both use 4386, and CopiarDatos and ToolbarSaveButton both use
    ''' 2933.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        MyBase.TraducirFormulario()
        MainTab.Tabs(0).Text = Traduc(3)
        MainTab.Tabs(1).Text = Traduc(1292)
        MainTab.Tabs(2).Text = Traduc(20230)
        MainTab.Tabs(3).Text = Traduc(2921)
        MainTab.Tabs(4).Text = Traduc(145)
        MainTab.Tabs(5).Text = Traduc(176)
        LblCodigo.Text = Traduc(1)
        LblCodigo_Postal.Text = Traduc(2)
        LblDireccion.Text = Traduc(4)
        LblE_Mail.Text = Traduc(5)
        LblObservaciones.Text = Traduc(8)
        LblPoblacion.Text = Traduc(9)
        LblProvincia.Text = Traduc(84)
        LblDescuento.Text = Traduc(116)
        Cliente_Habitual.Text = Traduc(135)
        Label1.Text = Traduc(143)
        GroupBox7.Text = Traduc(145)
        Fecha_AltaLabel.Text = Traduc(161)
        LblImp_Max_Credito.Text = Traduc(179)
        LblNombre_Comercial.Text = Traduc(186)
        LblNombre_Fiscal.Text = Traduc(187)
        DetailLabel2.Text = Traduc(217)
        DetailLabel1.Text = Traduc(219)
        LblTel_Fijo.Text = Traduc(1078)
        LblTel_Movil.Text = Traduc(1079)
        Label2.Text = Traduc(2423)
        LblAlias.Text = Traduc(2917)
        Aplicar_Tarifa_En_Venta.Text = Traduc(2918)
        Avisar_Credito_Superado.Text = Traduc(2919)
        Credito.Text = Traduc(2920)
        Deshabilitar_Sin_Empleado.Text = Traduc(2922)
        Emitir_Fra_Por_Empleado.Text = Traduc(2923)
        Enviar_Email_Publicidad.Text = Traduc(15490)
        LblImp_Pendiente_Cobrar.Text = Traduc(2925)
        LblImp_Pendiente_Facturar.Text = Traduc(2926)
        No_Pend_Si_Credito_Superado.Text = Traduc(2928)
        SaveToolButton.Text = Traduc(2929)
        LblTipo_Precio.Text = Traduc(2930)
        LblTotal_Credito_Pendiente.Text = Traduc(2931)
        LblImporte_Cobrado_Albaranes.Text = Traduc(14097)
        ToolbarPrintButton.Text = Traduc(22320)
        Label22.Text = Traduc(142)
        DetailLabel7.Text = Traduc(155)
        DetailLabel4.Text = Traduc(14894)
        DetailLabel3.Text = Traduc(14892)
        DetailLabel6.Text = Traduc(14891)
        DetailLabel5.Text = Traduc(14893)
        Label3.Text = Traduc(144)
        Label10.Text = Traduc(14895)
        SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Text = Traduc(14913)
        Label11.Text = Traduc(14901) + " (BIC)"
        SepaActiveCheck.Text = Traduc(14902)
        Label12.Text = Traduc(14914)
        Label13.Text = Traduc(14904)
        ActiveCheck.Text = Traduc(14905)
        Label14.Text = Traduc(14884)
        ' Items 0 to 3 are captioned, so the option editor needs at least four items.
        SEPA_Estado_RecibosTellaNoEditorOption.Items(0).DisplayText = Traduc(14896)
        SEPA_Estado_RecibosTellaNoEditorOption.Items(1).DisplayText = Traduc(14897)
        SEPA_Estado_RecibosTellaNoEditorOption.Items(2).DisplayText = Traduc(14898)
        SEPA_Estado_RecibosTellaNoEditorOption.Items(3).DisplayText = Traduc(14899)
        StatusLabel.Text = Traduc(2871)
        SaveButton.Text = Traduc(2895)
        CloseButton.Text = Traduc(2863)
        EmailInfoLabel.Text = Traduc(2)
        EnvioDireccionLabel.Text = Traduc(4)
        FaxInfoLabel.Text = Traduc(9)
        GroupBox5.Text = Traduc(66)
        TelFijoInfoLabel.Text = Traduc(1078)
        TelInfoLabel.Text = Traduc(1079)
        Label4.Text = Traduc(4386)
        Label5.Text = Traduc(4386)
        EnvioCodigoLabel.Text = Traduc(2932)
        Codigo_CalleLabel.Text = Traduc(2932)
        CopiarDatos.Text = Traduc(2933)
        EnvioNumeroLabel.Text = Traduc(2934)
        NumeroLabel.Text = Traduc(2934)
        NifInfoLabel.Text = Traduc(2936)
        ToolbarSaveButton.Text = Traduc(2933)
        MainTab.Tabs(6).Text = Traduc(19762)
        PerfilLabel.Text = Traduc(1115)
        GroupBox8.Text = Traduc(3204)
        Label6.Text = Traduc(17574)
        Label7.Text = Traduc(621)
        Cliente_Inactivo.Text = Traduc(19763)
        NoEnviar_Documentacion_Email.Text = Traduc(156)
        Numero_Identificacion_Local_TarjetasPrepago.Text = Traduc(21199)
        Label20.Text = Traduc(2299)
        ' The DropDown style lets the user type into the box as well as pick from the list. The
        ' six items carry values 1 to 6. The first two use fixed text and the rest come from
        ' Traduc. RegisterFields passes 1 for this editor, which is the value of the first item.
        TipoDocumento_Cliente.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        TipoDocumento_Cliente.Items.Add(1, "N.I.F.") 'define a value and text to display
        TipoDocumento_Cliente.Items.Add(2, "ID Unión Europea") 'define a value and text to display
        TipoDocumento_Cliente.Items.Add(3, Traduc(19352))
        TipoDocumento_Cliente.Items.Add(4, Traduc(22227))
        TipoDocumento_Cliente.Items.Add(5, Traduc(22228))
        TipoDocumento_Cliente.Items.Add(6, Traduc(22229))
        Label9.Text = Traduc(19263)
        Label25.Text = Traduc(291)
        ToolbarDeleteButton.Text = Traduc(22698)
        ' This caption is a fixed Spanish string rather than a Traduc lookup, so it reads the same
        ' in every language. It tells the user that Nombre_Fiscal_Largo is meant for fiscal names
        ' longer than 40 characters.
        Label16.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fiscal del cliente supere los 40 dígitos"
    End Sub
End Class
