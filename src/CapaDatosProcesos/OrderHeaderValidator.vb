' Validates the header and line fields of a customer order as each column is edited, reporting
' problems either through MensajeError or through ActivaError after a PuedoValidar check. Header
' validation resolves the customer, the branch address, duplicate-invoice and blocked-customer
' warnings, and the representative, price list, payment form and carrier codes. Line validation
' resolves the article into description, costs, green-point charge, price, discounts and tax, then
' checks discounts, the line representative, the tax percentage and served units.
' _ult_Codigo_Cliente and _ult_Tarifa_Cliente hold the last accepted customer and price list, so a
' later change can be compared against them and can trigger re-evaluation of the header locks.
Imports CapaDatos.DsClientes
Imports CapaUtil
Imports CapaDatos
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports ControlFiscal
Imports CapaDatos.dsRepresentante
Imports Traducs


Partial Public Class OrderHeaderValidator
    Inherits zMantenimiento
    Implements IPrintableDesign

    ''' <summary>
    ''' Each block is keyed on the edited column, and one edit can run several blocks. A
    ''' Codigo_Cliente edit reaches every PuedoValidar block that lists it, from the
    ''' duplicate-invoice check through the carrier check. An Exit Sub caused by a rejected lock
    ''' change skips every block after it.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As System.Data.DataColumn, ByRef Fila As System.Data.DataRow, ByRef Valor As Object, ByRef MensajeError As String)

        'Valida Codigo de Cliente 
        '==========================================================  
        If Columna.ColumnName = "Codigo_Cliente" Then
            ' The customer fields in dsCliente are read only when this lookup reports results.
            If ConsultaHayResultados(drCabecera.Codigo_Cliente) Then 'puede buscar en base de datos
                ' si el tipo de impuesto es el recargo de equivalencia y el iva incluido , no hay cliente por defecto
                If dsCliente.Clientes.Recargo_Equiv AndAlso drParametros.Iva_Incluidor_Venta Then
                    ' Recargo de equivalencia cannot be combined with VAT-included sales prices,
                    ' so the customer is rejected with a message formatted with the short tax
                    ' name.
                    MensajeError = String.Format(Traduc(8362), AppState.GeneralParams.Nombre_Impuesto_Corto)
                Else
                    ' This branch runs only when a previously accepted, non-zero customer is
                    ' replaced. Event handlers choose which of the four locks to drop through the
                    ' ByRef flags. A non-empty return rejects the change before the remembered
                    ' values are updated, so the old customer stays the reference. On the first
                    ' entry _ult_Codigo_Cliente is 0, so the Else branch runs instead.
                    If drCabecera.Codigo_Cliente <> _ult_Codigo_Cliente AndAlso _ult_Codigo_Cliente <> 0 Then
                        Dim Dt1 As Boolean = False
                        Dim Dt2 As Boolean = False
                        Dim Ft As Boolean = False
                        Dim Rec As Boolean = False
                        Dim retval As String = ""
                        RaiseEvent eAbandonaValidacionCabeceraPorBloqueo(Dt1, Dt2, Ft, Rec)
                        retval = AbandonaValidacionCabeceraPorBloqueo(Dt1, Dt2, Ft, Rec)
                        If retval <> "" Then
                            MensajeError = retval
                            Exit Sub
                        End If
                    Else
                        ' On the first customer, or when the same customer is re-entered, all four
                        ' header locks are applied.
                        AplicaBloqueosCabecera(True, True, True, True)
                    End If

                    ' These are recorded only after acceptance. The tariff block below compares
                    ' against the remembered tariff.
                    _ult_Codigo_Cliente = dsCliente.Clientes.Codigo
                    _ult_Tarifa_Cliente = dsCliente.Clientes.Tarifa_Cliente

                    RaiseEvent eInformaObservacionesCliente(dsCliente.Clientes.Observaciones)
                End If
            Else
                ' The customer lookup found nothing, so the customer code is rejected.
                MensajeError = Traduc(5907) ' 'El Cliente no existe.'
            End If
        End If

        'Valida Delegacion 
        '==========================================================  
        If Columna.ColumnName = "Delegacion" Then
            ' The filter text is built by concatenating the numeric branch code. If several rows
            ' match, the last one's data is what remains in the header.
            Dim Delegacion_row As Clientes_DelegacionesRow = Nothing
            Dim Encontrado As Boolean = False
            For Each rw As DataRow In dsCliente.Lin(3).Select("Delegacion = " & drCabecera.Delegacion)
                Delegacion_row = DirectCast(rw, Clientes_DelegacionesRow)
                Encontrado = True
                drCabecera.Nombre_Delegacion = Delegacion_row.Nombre
                drCabecera.Direccion1_Delegacion = Delegacion_row.Direccion1
                drCabecera.Direccion2_Delegacion = Delegacion_row.Direccion2
                drCabecera.CP_Delegacion = Delegacion_row.Codigo_Postal
                drCabecera.Poblacion_Delegacion = Delegacion_row.Poblacion
                drCabecera.Provincia_Delegacion = Delegacion_row.Provincia
                drCabecera.EMail_Delegacion = Delegacion_row.E_Mail
                drCabecera.Agencia_Transporte = Delegacion_row.Codigo_Agencia
                drCabecera.Telefono1_Delegacion = Delegacion_row.Telefono1
                drCabecera.Telefono2_Delegacion = Delegacion_row.Telefono2
                ' The branch row has no mobile number, so the mobile field is blanked here. Only
                ' the customer fallback below fills it.
                drCabecera.TelefonoMovil_Delegacion = ""
                drCabecera.Fax_Delegacion = Delegacion_row.Fax
            Next

            ' If no branch row matched, a positive code is an error and the address fields are
            ' cleared; Agencia_Transporte keeps its previous value. A code of 0 or below means the
            ' customer's own address is used, labelled with the translated customer text.
            If Encontrado = False Then
                If drCabecera.Delegacion > 0 Then
                    MensajeError = Traduc(5908) 'La Delegacion no es Válida
                    drCabecera.Nombre_Delegacion = ""
                    drCabecera.Direccion1_Delegacion = ""
                    drCabecera.Direccion2_Delegacion = ""
                    drCabecera.CP_Delegacion = ""
                    drCabecera.Poblacion_Delegacion = ""
                    drCabecera.Provincia_Delegacion = ""
                    drCabecera.EMail_Delegacion = ""
                    drCabecera.Telefono1_Delegacion = ""
                    drCabecera.Telefono2_Delegacion = ""
                    drCabecera.TelefonoMovil_Delegacion = ""
                    drCabecera.Fax_Delegacion = ""
                Else ' Delegacio 0 pont dades del client
                    drCabecera.Nombre_Delegacion = Traduc(5909) 'El Cliente
                    drCabecera.Direccion1_Delegacion = dsCliente.Clientes.Direccion
                    drCabecera.Direccion2_Delegacion = dsCliente.Clientes.Direccion2
                    drCabecera.CP_Delegacion = dsCliente.Clientes.Codigo_Postal
                    drCabecera.Poblacion_Delegacion = dsCliente.Clientes.Poblacion
                    drCabecera.Provincia_Delegacion = dsCliente.Clientes.Provincia
                    drCabecera.EMail_Delegacion = dsCliente.Clientes.E_Mail
                    drCabecera.Agencia_Transporte = dsCliente.Clientes.Codigo_Agencia_Transporte
                    drCabecera.Telefono1_Delegacion = dsCliente.Clientes.Tel_Fijo
                    drCabecera.Telefono2_Delegacion = dsCliente.Clientes.Telefono2
                    drCabecera.TelefonoMovil_Delegacion = dsCliente.Clientes.Tel_Movil
                    drCabecera.Fax_Delegacion = dsCliente.Clientes.Fax
                End If
            End If
        End If

        '########################  camp Fecha_Pedido i camp Codigo_Client: evitar factures dobles
        If PuedoValidar(drCabecera, Columna, Traduc(8363), New String() {"Fecha_Pedido", "Codigo_Cliente"}) Then
            ' lx receives detail text from the duplicate check, which is appended to the warning.
            ' The warning is shown in a message box at once, and the field is also flagged through
            ' ActivaError.
            Dim lx As String = ""
            If CustomerMaintenance.ComprobarFacturaDoble(drCabecera.Codigo_Cliente, drCabecera.Fecha_Pedido, lx) Then
                zInterCU.MessageBoxBDP(Traduc(8363) & " " & lx, zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, True)
                ActivaError("")
            End If
        End If

        '########################  camp Fecha_Pedido i camp Codigo_Client: avisar si cliente bloqueado, pero el programa operará igualmente
        If PuedoValidar(drCabecera, Columna, Traduc(5915), New String() {"Fecha_Pedido", "Codigo_Cliente"}) Then
            ' The argument 1 is passed as shown. A true result only flags the field; according to
            ' the comment above, processing continues even for a blocked customer.
            Dim aviso As Boolean = CustomerMaintenance.ComprobarClienteBloqueado(drCabecera.Codigo_Cliente, drCabecera.Fecha_Pedido, 1)
            If aviso Then
                ActivaError("")
            End If
        End If

        'Valida Representante 
        '==========================================================      
        If PuedoValidar(drCabecera, Columna, Traduc(5910), New String() {"Representante", "Codigo_Cliente"}) Then
            ' This runs when either the representative or the customer changes. An unreadable
            ' representative code is flagged.
            Dim Rp As New CommissionCalculator(False, False)
            If Not Rp.Leer(drCabecera.Representante) Then
                ActivaError("")
            End If
        End If

        'Valida Tarifa de Venta 
        '==========================================================   
        If PuedoValidar(drCabecera, Columna, Traduc(5847), New String() {"Tarifa_Venta", "Codigo_Cliente"}) Then
            ' An unknown price list is flagged. A readable one that differs from the remembered
            ' customer tariff asks for confirmation.
            Dim tar As New PriceList()
            If Not tar.Leer(drCabecera.Tarifa_Venta) Then
                ActivaError("")
            Else
                ' Example: the customer's tariff is 2 and 5 is typed. The question event fires,
                ' and a yes re-evaluates only the fourth lock (Rec). A remembered tariff of 0
                ' skips the question.
                If drCabecera.Tarifa_Venta <> _ult_Tarifa_Cliente AndAlso _ult_Tarifa_Cliente <> 0 Then
                    Dim p_ As Boolean
                    RaiseEvent ePreguntaCambioTarifaClienteEnCabecera(p_)
                    If p_ Then
                        Dim retval As String = ""
                        ' The flag is set only for the duration of this single call and is reset
                        ' before the result is inspected, so no other code path sees it as True.
                        _cmb_Tarifas_Precios_Bloqueados_El_Cliente = True
                        retval = AbandonaValidacionCabeceraPorBloqueo(False, False, False, True)
                        _cmb_Tarifas_Precios_Bloqueados_El_Cliente = False
                        If retval <> "" Then
                            MensajeError = retval
                            Exit Sub
                        End If
                    End If
                End If
            End If
            ' The tariff is remembered even when Leer failed, unless the lock re-evaluation exited
            ' above. So after changing from 2 to 5, switching back to 2 asks again.
            _ult_Tarifa_Cliente = drCabecera.Tarifa_Venta
        End If

        'Valida  Forma de Pago
        '==========================================================   
        If PuedoValidar(drCabecera, Columna, Traduc(4542), New String() {"Forma_Pago", "Codigo_Cliente"}) Then
            ' Payment form codes are checked by reading them; a failed read flags the field.
            Dim frp As New PaymentFormNames()
            If Not frp.Leer(drCabecera.Forma_Pago) Then
                ActivaError("")
            End If
        End If

        'Valida Agencia
        '==========================================================   
        If PuedoValidar(drCabecera, Columna, Traduc(5911), New String() {"Agencia_Transporte", "Codigo_Cliente"}) Then
            ' A carrier code of 0 means no carrier and is not looked up.
            If drCabecera.Agencia_Transporte > 0 Then
                Dim a_ As New Carrier
                If Not a_.Leer(drCabecera.Agencia_Transporte) Then
                    ActivaError("")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' TI = 1 selects the order lines. Any other TI skips straight to the package hook at the end.
    ''' </summary>
    Protected Overrides Sub ValidarCampoLineas(ByVal TI As Integer, ByRef Columna As System.Data.DataColumn, ByRef Fila As System.Data.DataRow, ByRef Valor As Object, ByRef MensajeError As String)

        Dim precio As Decimal = 0, dt1 As Decimal = 0, dt2 As Decimal = 0
        Dim cod_iva As Decimal = 0
        Dim Mens_Err As String = ""
        Dim va1 As Decimal = 0, va2 As Decimal = 0

        If TI = 1 Then 'TI=1 ..linies

            If Columna.ColumnName = "Articulo" Then

                ' The article is loaded through Leer, and every field copied below comes from
                ' oAT.drArticulo.
                Dim oAT As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
                If oAT.Leer(drLinea.Articulo) Then

                    Dim Exclu_pack As String = ""
                    ' These checks overwrite one another, so an article tied to several groupings
                    ' reports the last matching one; for example, bono wins over pack.
                    If oAT.drArticulo.CodigoAsocPack > 0 Then Exclu_pack = Traducs.Traduc(15425) 'Articulo de pack. (solo se factura por su pack)
                    If oAT.drArticulo.CodigoAsocMenu > 0 Then Exclu_pack = Traducs.Traduc(15426) 'Articulo de menu. (solo se factura por el menu)
                    If oAT.drArticulo.CodigoAsocFastFood > 0 Then Exclu_pack = Traducs.Traduc(15427) 'Articulo de Fast Food. (solo se factura por su FF)
                    If oAT.drArticulo.CodigoAsocTratamiento > 0 Then Exclu_pack = Traducs.Traduc(15428) 'Articulo de Tratamiento. (solo se factura por su Tratamiento)
                    If oAT.drArticulo.CodigoAsocBono > 0 Then Exclu_pack = Traducs.Traduc(15429) 'Articulo de Bono. (sólo se factura por su bono)
                    If Exclu_pack <> "" Then
                        MensajeError = Exclu_pack : Exit Sub
                    End If

                    ' The rejections run in this order, and the first one that fails exits without
                    ' touching the line. A sales block shows its stated reason when there is one,
                    ' and a generic text otherwise.
                    If oAT.TieneLimitesUnidadesCliente() Then
                        MensajeError = Traduc(5919) 'Artículo con Limitaciones de Cliente
                        Exit Sub
                    End If
                    If oAT.drArticulo.Es_Articulo_Vendible_Gestion = False Then
                        MensajeError = Traduc(5920) 'Artículo No Vendible para Gestión
                        Exit Sub
                    End If
                    If oAT.drArticulo.Articulo_Inactivo Then
                        MensajeError = Traduc(14890) 'Artículo INACTIVO
                        Exit Sub
                    End If
                    If oAT.drArticulo.Bloqueo_Ventas Then
                        If oAT.drArticulo.Motivo_Bloqueo_Ventas.Trim = "" Then
                            MensajeError = Traduc(5921) 'Artículo Bloqueado
                        Else
                            MensajeError = oAT.drArticulo.Motivo_Bloqueo_Ventas ' muestro motivo
                        End If
                        Exit Sub
                    End If

                    drLinea.Descripcion = oAT.drArticulo.Descripcion

                    'aquests 2 costos son per quan va al full ! no canviar
                    If oAT.drArticulo.Activar_Coste_Manual_En_Ventas Then
                        ' The manual cost, when enabled, replaces both the average (PMC) and last
                        ' purchase (UPC) unit costs.
                        drLinea.Coste_PMC_Unitario = oAT.drArticulo.Coste_Manual
                        drLinea.Coste_UPC_Unitario = oAT.drArticulo.Coste_Manual
                    Else
                        drLinea.Coste_PMC_Unitario = oAT.drArticulo.PMC
                        drLinea.Coste_UPC_Unitario = oAT.drArticulo.UPC
                    End If

                    ' Mode 1 is a fixed amount and mode 2 is a percentage, and each zeroes the
                    ' other field. Any other mode leaves both line fields as they were.
                    If oAT.drArticulo.PuntoVerde_Por_Importe_Porcentaje = 1 Then
                        drLinea.Importe_Punto_Verde = oAT.drArticulo.PuntoVerde_Importe
                        drLinea.Porcen_Punto_Verde = 0
                    End If
                    If oAT.drArticulo.PuntoVerde_Por_Importe_Porcentaje = 2 Then
                        drLinea.Importe_Punto_Verde = 0
                        drLinea.Porcen_Punto_Verde = oAT.drArticulo.PuntoVerde_Porcentaje
                    End If
                    drLinea.Punto_Verde_IncluidoEnPrecio = oAT.drArticulo.PuntoVerde_IncluirEnElPrecio

                    ' Price and both discounts come back through ByRef arguments. A message set
                    ' here does not stop the tax calculation below.
                    CalculaTarifaArticulo(oAT.drArticulo.Codigo, MensajeError, precio, dt1, dt2, "")
                    drLinea.Precio = precio
                    drLinea.Dto1 = dt1
                    drLinea.Dto2 = dt2

                    ' The parameter picks the tax code source: 1 is the article, 2 the customer, 3
                    ' the general parameters. Any value outside 1 to 3 gives code 0.
                    If drParametros.Iva_Articulo_o_Iva_Cliente_Ventas = 1 Then
                        cod_iva = oAT.drArticulo.Codigo_IVA_Venta
                    End If
                    If drParametros.Iva_Articulo_o_Iva_Cliente_Ventas = 2 Then
                        cod_iva = dsCliente.Clientes.Codigo_Iva
                    End If
                    If drParametros.Iva_Articulo_o_Iva_Cliente_Ventas = 3 Then
                        cod_iva = drParametros.Codigo_Iva
                    End If
                    If drParametros.Iva_Articulo_o_Iva_Cliente_Ventas < 1 _
                        Or drParametros.Iva_Articulo_o_Iva_Cliente_Ventas > 3 Then
                        cod_iva = 0
                    End If

                    ' The first call returns error text and fills va1 and va2. Only on an empty
                    ' result are those values applied to the line.
                    Mens_Err = calcValoresImpuesto(cod_iva, va1, va2)
                    If Mens_Err = "" Then
                        CalcularValoresImpuesto(drLinea, cod_iva, va1, va2)
                    Else : MensajeError = Mens_Err : Exit Sub
                    End If

                    If AppConfiguration.IsPackageFeatureEnabled() Then drLinea.Articulo_TyC = oAT.drArticulo.Articulo_TyC
                Else
                    MensajeError = Traduc(3443) 'Artículo no existe
                End If
            End If

            'Valida DTO1
            '#########################################'
            If Columna.ColumnName = "Dto1" Then
                ' Zero or negative discounts are normalised to 0, for example -5 becomes 0. Values
                ' above 100 are rejected, and exactly 100 is accepted. Dto2 below follows the same
                ' rule.
                If drLinea.Dto1 > 0 Then
                    If drLinea.Dto1 > 100 Then
                        MensajeError = Traduc(5917) ' "Descuento superior a 100 %."
                    End If
                Else
                    drLinea.Dto1 = 0
                End If
            End If

            'Valida DTO2 
            '#########################################'
            If Columna.ColumnName = "Dto2" Then
                If drLinea.Dto2 > 0 Then
                    If drLinea.Dto2 > 100 Then
                        MensajeError = Traduc(5917) ' "Descuento superior a 100 %."
                    End If
                Else
                    drLinea.Dto2 = 0
                End If
            End If

            'Valida Representante de Linea 
            '==========================================================   
            If Columna.ColumnName = "Representante" Then
                ' A line that has already been served, with Unidades_Servidas present and above 0,
                ' cannot change representative.
                If ValoresValidos(drLinea, New String() {"Unidades_Servidas"}) AndAlso drLinea.Unidades_Servidas > 0 Then
                    MensajeError = Traduc(8365) 'No se puede cambiar de representante en una linea servida.
                    Exit Sub
                End If

                ' A representative of 0 inherits the header's representative before it is looked
                ' up.
                If drLinea.Representante = 0 Then
                    drLinea.Representante = drCabecera.Representante
                End If
                Dim rp As New CommissionCalculator(False, False)
                If rp.Leer(drLinea.Representante) Then
                    drLinea.Nombre_Representante = rp.DatosRepresentante.Nombre
                Else
                    MensajeError = Traduc(5910) 'Representante no vàlido.
                End If
            End If

            'Valida Porcen_Iva
            If Columna.ColumnName = "Porcen_Iva" Then
                ' Only an accepted percentage triggers recalculation of the line and header taxes.
                ' A rejected one leaves the totals unchanged.
                If Not TaxCalculator.EsPorcentajeIvaValido(drLinea.Porcen_Iva) Then
                    MensajeError = String.Format(Traduc(5706), AppState.GeneralParams.Nombre_Impuesto_Corto) ' % de {0} no aceptado"
                Else
                    CalcularImpuestosLineasYCabecera()
                End If
            End If


            'Valida Servidas>Unidades 
            '==========================================================   
            If PuedoValidar(Fila, Columna, Traduc(8366), New String() {"Unidades_Servidas", "Unidades"}) Then
                ' Serving more units than were ordered is flagged; equal quantities pass.
                If drLinea.Unidades_Servidas > drLinea.Unidades Then
                    ActivaError("")
                End If
            End If

        End If

        ' When the package feature is enabled, this hook runs for every TI and column. The Exit
        ' Sub paths above skip it.
        If AppConfiguration.IsPackageFeatureEnabled() Then
            LlamadaNTB(TI, Columna, Fila, Valor, MensajeError)
        End If

    End Sub

End Class
