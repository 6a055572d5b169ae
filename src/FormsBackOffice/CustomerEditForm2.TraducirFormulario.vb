' Sets the captions of this customer edit form's labels, tabs, checkboxes and option lists to text
' returned by Traduc for numeric keys, after the base form has applied its own translation. It
' also configures and fills the document-type combo with six coded entries. A few captions are
' fixed literals, so they stay the same whatever Traduc returns.
Imports Traducs.Traducs

Partial Public Class CustomerEditForm2
    Inherits CapaUtil.zFormBase

#Region "Traduccion del Formulario"

    ''' <summary>
    ''' Overrides the base form's translation step; the base version runs first, so any caption
    ''' assigned here replaces one the base may have set.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()

        MyBase.TraducirFormulario()

        ' Traducciones
        Me.Albaranes_No_Valorados.Text = Traduc(124)
        Me.Porcen_ComisionLabel.Text = Traduc(115) 'Comisión
        Me.DescuentoLabel.Text = Traduc(116) 'Descuento
        Me.Porcen_Retencion_ComercialLabel.Text = Traduc(117) 'Porcentaje Retención Comercial Ventas
        Me.CuentaBancariaLabel.Text = Traduc(118)
        Me.Dia_Pago1Label.Text = Traduc(119)
        Me.Dia_Pago2Label.Text = Traduc(120)
        Me.SerieLabel.Text = Traduc(121)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Text = Traduc(122)
        ' Assigned as a literal rather than through Traduc, so this caption does not follow the
        ' language in use.
        Me.NifLabel.Text = "Nº Documento (Nif/Cif/etc..)"
        Me.Cliente_Habitual.Text = Traduc(135) ' Cliente Habitual
        Me.ImporteMinimoLabel.Text = Traduc(137)
        Me.CodigoLabel.Text = Traduc(1)
        ' Reuses key 1 from CodigoLabel and appends a space and the short tax name from the
        ' general parameters, so the result is the key-1 text, " ", then Nombre_Impuesto_Corto.
        Me.FormaPagoLabel.Text = Traduc(1) & " " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto
        Me.Codigo_PostalLabel.Text = Traduc(2)
        Me.MonedaLabel.Text = Traduc(140)
        Me.ToolStripSendButton.Text = Traduc(141)
        Me.Label22.Text = Traduc(142)
        Me.RetencionLabel.Text = Traduc(143)
        Me.Label19.Text = Traduc(14891)
        Me.DireccionLabel.Text = Traduc(4)
        Me.E_MailLabel.Text = Traduc(5)
        Me.Label16.Text = Traduc(14892)
        Me.Tpv_QueTarifaAplicarLabel.Text = Traduc(154)
        Me.Label2.Text = Traduc(155)
        Me.NoEnviar_Documentacion_Email.Text = Traduc(156) 'No enviar por email
        Me.Enviar_Email_Publicidad.Text = Traduc(15490)
        Me.FaxLabel.Text = Traduc(6)
        Me.Fecha_AltaLabel.Text = Traduc(161)
        Me.ZonaLabel.Text = Traduc(177)

        ' Tabs are addressed by index 0 to 6, so MainTabs must hold at least seven tabs in this
        ' order. Tab 5 and GroupBox11 share key 15361.
        Me.MainTabs.Tabs(0).Text = Traduc(3) ' General
        Me.MainTabs.Tabs(1).Text = Traduc(147)
        Me.MainTabs.Tabs(2).Text = Traduc(145)
        Me.MainTabs.Tabs(3).Text = Traduc(199)
        Me.MainTabs.Tabs(4).Text = Traduc(303)
        Me.MainTabs.Tabs(5).Text = Traduc(15361)
        Me.MainTabs.Tabs(6).Text = Traduc(176)
        Me.Nombre_FiscalLabel.Text = Traduc(7)
        Me.Nombre_ComercialLabel.Text = Traduc(186)
        Me.Num_Copias_FraLabel.Text = Traduc(188)
        Me.GroupBox11.Text = Traduc(15361)
        Me.ObservacionesLabel.Text = Traduc(8)
        Me.Label5.Text = Traduc(15362)
        Me.PaisLabel.Text = Traduc(193)
        Me.Label1.Text = Traduc(197)
        Me.Label18.Text = Traduc(14893)
        Me.PoblacionLabel.Text = Traduc(9)
        Me.CanalVentaLabel.Text = Traduc(200)
        Me.ProvinciaLabel.Text = Traduc(84)
        Me.RepresentanteLabel.Text = Traduc(87)
        Me.Retencion.Text = Traduc(205)
        Me.Serie_Venta_TpvLabel.Text = Traduc(15847)
        Me.Label8.Text = Traduc(15848)
        Me.AlbaranLabel.Text = Traduc(15849)
        Me.ImpuestoLabel.Text = Traduc(14894)
        ' Both phone labels share key 210 and differ only by the appended " 1" or " 2".
        Me.Tel_FijoLabel.Text = Traduc(210) & " 1"
        Me.Telefono2Label.Text = Traduc(210) & " 2"
        Me.Tel_MovilLabel.Text = Traduc(211)
        Me.TarifaLabel.Text = Traduc(213)
        Me.Tipo_PrecioLabel2.Text = Traduc(306)
        Me.IdiomaLabel.Text = Traduc(214)
        Me.EstadoLabel.Text = Traduc(217)
        Me.DescripcionLabel.Text = Traduc(219)
        Me.Una_Fra_Por_Albaran.Text = Traduc(220)
        Me.WebLabel.Text = Traduc(225)

        ' Option items are addressed by position, so the item order in each list must match these
        ' keys. Item 2 of this list and of Facturar_Desde_Tpv_Que_Hacer both use key 112.
        Me.Opcion_Documentos_Tpv.Items(0).DisplayText = Traduc(123)
        Me.Opcion_Documentos_Tpv.Items(1).DisplayText = Traduc(14337)
        Me.Opcion_Documentos_Tpv.Items(2).DisplayText = Traduc(112)
        Me.Tpv_QueTarifaAplicar.Items(0).DisplayText = Traduc(129)
        Me.Tpv_QueTarifaAplicar.Items(1).DisplayText = Traduc(130)
        Me.Tpv_QueTarifaAplicar.Items(2).DisplayText = Traduc(128)
        Me.Tpv_QueTarifaAplicar.Items(3).DisplayText = Traduc(126)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items(0).DisplayText = Traduc(153)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items(1).DisplayText = Traduc(69)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items(2).DisplayText = Traduc(112)
        Me.Recargo_Equiv.Text = Traduc(204)

        ' Reuses key 116, the same text as DescuentoLabel.
        Me.Label3.Text = Traduc(116)
        Me.BancoLabel.Text = Traduc(2871)
        Me.BuscarCuentaButton.Text = Traduc(2895)
        Me.BuscarBancoButton.Text = Traduc(2863)
        Me.CaptionLabelOne.Text = Traduc(1115)
        Me.Label26.Text = Traduc(17574)

        Me.CaptionLabelTwo.Text = Traduc(621)

        Me.Cliente_Inactivo.Text = Traduc(19763)

        Me.Numero_Identificacion_Local_TarjetasPrepago.Text = Traduc(21199)
        Me.Label23.Text = Traduc(2299)
        ' The DropDown style lets the user type into the combo as well as pick an entry.
        Me.TipoDocumento_Cliente.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ' Entries carry data values 1 to 6, and the first two display fixed literals. Add appends,
        ' so every call of this method adds six more entries to the list.
        Me.TipoDocumento_Cliente.Items.Add(1, "N.I.F.")
        Me.TipoDocumento_Cliente.Items.Add(2, "ID Unión Europea")
        Me.TipoDocumento_Cliente.Items.Add(3, Traduc(19352))
        Me.TipoDocumento_Cliente.Items.Add(4, Traduc(22227))
        Me.TipoDocumento_Cliente.Items.Add(5, Traduc(22228))
        Me.TipoDocumento_Cliente.Items.Add(6, Traduc(22229))
        Me.Label29.Text = Traduc(21967)
        Me.Label24.Text = Traduc(19263)
        Me.Label25.Text = Traduc(291)
        Me.ToolbarSaveButton.Text = Traduc(22698)
        ' A fixed literal, not looked up through Traduc, so it is not translated.
        Me.Label31.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fiscal del cliente supere los 40 dígitos" 'Nombre Fiscal Veri*Factu


    End Sub

#End Region

End Class
