' Builds a sales invoice from a customer's delivery notes and makes it available for printing and
' for the fiscal control. CargarDesdeAlbaranes drives the process. It fills the header from the
' customer and branch data (vCabeceras) and adds one line per note into Lin(1). It then works out
' discount, prompt payment, financing, VAT by rate, green point and withholdings into the header
' (vTotales with AplicarPuntoVerde and AsignarIva), and rebuilds the due dates in Lin(2)
' (Calculo_Vtos). All steps share RegistroFactura, the typed header row, and LlevaRecargo, which
' vCabeceras sets before AsignarIva reads it. Printing, PDF output and the IDocumentoFiscalNativo
' members read the invoice as built or as read, and ImprimirInforme and GrabarCorreccion save it
' through Grabar.
Imports System.Math
Imports CapaDatos_Gestion.DsFacturasGestion
Imports CapaUtil
Imports CapaUtil.zDecimales
Imports ControlFiscal


Partial Public Class NativeInvoiceDocument
    Inherits zMantenimiento
    Implements IDocumentoFiscalNativo, IPrintableDesign

#Region "Declaraciones"
    ''' <summary>
    ''' Typed view of the header row: building, totalling, printing and fiscal export all read and
    ''' write the invoice through it, and EnlaceTipadoCabecera keeps it on the row the base class
    ''' links.
    ''' </summary>
    Public RegistroFactura As FacturasVenta_CabeceraRow

    ''' <summary>
    ''' The branch the invoice goes to, slots 1 to 12 in the order vCabeceras copies them: code,
    ''' name, two address lines, postal code, town, province, e-mail, two phones, mobile, fax.
    ''' </summary>
    Public DatosDelegacion(12) As String

    ''' <summary>
    ''' Set from the customer's surcharge flag in vCabeceras; AsignarIva writes surcharge amounts
    ''' and rates only when it is True, and zero otherwise.
    ''' </summary>
    Public LlevaRecargo As Boolean
    Public Confirmada As Boolean

    ''' <summary>
    ''' ConLineas links the invoice lines (Lin(1)), ConVencimientos the due dates (Lin(2)).
    ''' </summary>
    Public Sub New(ByVal ConLineas As Boolean, ByVal ConVencimientos As Boolean)
        MyBase.New(0)

        ' Header, lines and due dates are linked from one new dataset. CargarDesdeAlbaranes,
        ' vTotales and ObtenerFacturaInfo read Lin(1) with no check, so an instance used for them
        ' is built with ConLineas True; due dates are worked out only when ConVencimientos linked
        ' Lin(2).
        Dim Ds As New CapaDatos_Gestion.DsFacturasGestion
        EnlaceCabecera(Ds.FacturasVenta_Cabecera)
        If ConLineas Then EnlaceLineas(1, Ds.FacturasVenta_Lineas)
        If ConVencimientos Then EnlaceLineas(2, Ds.FacturasVenta_Vto)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' Keeps RegistroFactura on the header row handed over, so all typed access in the class
        ' follows the row the base class is working on.
        RegistroFactura = DirectCast(dr, FacturasVenta_CabeceraRow)
    End Sub
#End Region

#Region "Cabecera"


    ''' <summary>
    ''' Fills the header from the call's values, the customer row in oCfgCli and DatosDelegacion; it
    ''' computes no amounts. The totals and due dates read Forma_Pago and the dates written here, so
    ''' it runs before vTotales and Calculo_Vtos.
    ''' </summary>
    Private Sub vCabeceras(ByVal CodigoFormaPago As Decimal,
                           ByVal NumFactura As Decimal,
                           ByVal CodigoCliente As Decimal,
                           ByVal Serie As String,
                           ByVal FechaFactura As DateTime,
                           ByVal FechaOperacion As DateTime,
                           ByVal Lleva_Recargo As Boolean,
                           ByVal CodigoDelegacionCliente As Decimal,
                           ByVal oCfgCli As CustomerMaintenance,
                           ByVal FacturaRectificada As ExportParameters)

        LlevaRecargo = Lleva_Recargo

        RegistroFactura.Serie = Serie
        RegistroFactura.Num_Factura = NumFactura
        RegistroFactura.Fecha_Factura = FechaFactura
        RegistroFactura.Fecha_Operacion = FechaOperacion
        RegistroFactura.Codigo_Cliente = CodigoCliente
        RegistroFactura.Forma_Pago = CodigoFormaPago

        ' Bank account and remittance type are copied from the customer row at invoicing time, so
        ' the invoice keeps these values even if the customer's are changed later.
        RegistroFactura.Inicio_Cta_IBAN = oCfgCli.CustomerRow.Inicio_Cta_IBAN
        RegistroFactura.Cuenta_Corriente = oCfgCli.CustomerRow.Cuenta_Corriente
        RegistroFactura.Tipo_Remesa = oCfgCli.CustomerRow.Tipo_Remesa

        ' Without a rectified invoice every rectified field is still written, as blanks, zero and
        ' the minimum date, so none of them is left unset.
        If FacturaRectificada IsNot Nothing Then
            RegistroFactura.Fra_Rectidicada_Serie = FacturaRectificada.Serie
            RegistroFactura.Fra_Rectificada_NumFactura = FacturaRectificada.NumFactura
            RegistroFactura.Fra_Rectificada_Importe = FacturaRectificada.Quantity
            ' DateTime.MinValue is mapped to zSQL.FechaMinima(), the same empty-date marker
            ' written when there is no rectified invoice.
            RegistroFactura.Fra_Rectificada_Fecha = If(FacturaRectificada.Fecha = DateTime.MinValue, zSQL.FechaMinima(), FacturaRectificada.Fecha)
            RegistroFactura.Fra_Rectificada_Concepto1 = FacturaRectificada.Concepto1
            RegistroFactura.Fra_Rectificada_Concepto2 = FacturaRectificada.Concepto2
            RegistroFactura.Fra_Rectificada_Concepto3 = FacturaRectificada.Concepto3
        Else
            RegistroFactura.Fra_Rectidicada_Serie = ""
            RegistroFactura.Fra_Rectificada_NumFactura = 0
            RegistroFactura.Fra_Rectificada_Importe = 0
            RegistroFactura.Fra_Rectificada_Fecha = zSQL.FechaMinima()
            RegistroFactura.Fra_Rectificada_Concepto1 = ""
            RegistroFactura.Fra_Rectificada_Concepto2 = ""
            RegistroFactura.Fra_Rectificada_Concepto3 = ""
        End If

        ' A branch code above 0 takes the branch's own address only when the customer has
        ' UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion set; otherwise, including code 0
        ' or a negative code, the customer's delivery address is used. The mobile of the delivery
        ' address is cleared in every branch.
        If CodigoDelegacionCliente > 0 Then
            If oCfgCli.CustomerRow.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion Then
                Dim dr As CapaDatos.DsClientes.Clientes_DelegacionesRow
                ' Branch row looked up by code through oCfgCli; its fields are copied as they are.
                dr = oCfgCli.ObtenerDelegacion(CodigoDelegacionCliente)
                RegistroFactura.Direccion1_Envio = dr.Direccion1
                RegistroFactura.Direccion2_Envio = dr.Direccion2
                RegistroFactura.CP_Envio = dr.Codigo_Postal
                RegistroFactura.Poblacion_Envio = dr.Poblacion
                RegistroFactura.Provincia_Envio = dr.Provincia
                RegistroFactura.EMail_Envio = dr.E_Mail
                RegistroFactura.Telefono1_Envio = dr.Telefono1
                RegistroFactura.Telefono2_Envio = dr.Telefono2
                RegistroFactura.TelefonoMovil_Envio = ""
                RegistroFactura.Fax_Envio = dr.Fax
            Else
                RegistroFactura.Direccion1_Envio = oCfgCli.CustomerRow.Direccion1_Envio
                RegistroFactura.Direccion2_Envio = oCfgCli.CustomerRow.Direccion2_Envio
                RegistroFactura.CP_Envio = oCfgCli.CustomerRow.Codigo_Postal_Envio
                RegistroFactura.Poblacion_Envio = oCfgCli.CustomerRow.Poblacion_Envio
                RegistroFactura.Provincia_Envio = oCfgCli.CustomerRow.Provincia_Envio
                RegistroFactura.EMail_Envio = oCfgCli.CustomerRow.EMail_Envio
                RegistroFactura.Telefono1_Envio = oCfgCli.CustomerRow.Telefono1_Envio
                RegistroFactura.Telefono2_Envio = oCfgCli.CustomerRow.Telefono2_Envio
                RegistroFactura.TelefonoMovil_Envio = ""
                RegistroFactura.Fax_Envio = oCfgCli.CustomerRow.Fax_Envio
            End If
        Else
            RegistroFactura.Direccion1_Envio = oCfgCli.CustomerRow.Direccion1_Envio
            RegistroFactura.Direccion2_Envio = oCfgCli.CustomerRow.Direccion2_Envio
            RegistroFactura.CP_Envio = oCfgCli.CustomerRow.Codigo_Postal_Envio
            RegistroFactura.Poblacion_Envio = oCfgCli.CustomerRow.Poblacion_Envio
            RegistroFactura.Provincia_Envio = oCfgCli.CustomerRow.Provincia_Envio
            RegistroFactura.EMail_Envio = oCfgCli.CustomerRow.EMail_Envio
            RegistroFactura.Telefono1_Envio = oCfgCli.CustomerRow.Telefono1_Envio
            RegistroFactura.Telefono2_Envio = oCfgCli.CustomerRow.Telefono2_Envio

            RegistroFactura.TelefonoMovil_Envio = ""
            RegistroFactura.Fax_Envio = oCfgCli.CustomerRow.Fax_Envio
        End If

        RegistroFactura.Nombre_Fiscal = oCfgCli.CustomerRow.Nombre_Fiscal
        RegistroFactura.Nombre_Fiscal_Largo = oCfgCli.CustomerRow.Nombre_Fiscal_Largo
        RegistroFactura.Nombre_Comercial = oCfgCli.CustomerRow.Nombre_Comercial
        RegistroFactura.Direccion1_Cliente = oCfgCli.CustomerRow.Direccion
        RegistroFactura.Direccion2_Cliente = oCfgCli.CustomerRow.Direccion2
        RegistroFactura.CP_Cliente = oCfgCli.CustomerRow.Codigo_Postal
        RegistroFactura.Poblacion_Cliente = oCfgCli.CustomerRow.Poblacion
        RegistroFactura.Provincia_Cliente = oCfgCli.CustomerRow.Provincia
        RegistroFactura.Nif_Cliente = oCfgCli.CustomerRow.Nif
        RegistroFactura.TipoDocumento_Cliente = oCfgCli.CustomerRow.TipoDocumento_Cliente
        RegistroFactura.CodigoPaisResidencia_Cliente = oCfgCli.CustomerRow.CodigoPaisResidencia_Cliente
        RegistroFactura.Telefono1 = oCfgCli.CustomerRow.Tel_Fijo
        RegistroFactura.Telefono2 = oCfgCli.CustomerRow.Telefono2
        RegistroFactura.TelefonoMovil = oCfgCli.CustomerRow.Tel_Movil
        RegistroFactura.Fax = oCfgCli.CustomerRow.Fax
        RegistroFactura.E_Mail = oCfgCli.CustomerRow.E_Mail

        ' VendedorNIF is cleared here and is filled later through the VendedorNIF property.
        ' Fecha_Sistema records when the header was built and is sent as the invoice date and time
        ' in ObtenerFacturaInfo.
        RegistroFactura.VendedorNIF = ""
        RegistroFactura.Fecha_Sistema = DateTime.Now

        ' Slot 1 must hold text CDec can read, which CargarDesdeAlbaranes ensures when it was
        ' empty. A negative branch code, for example -1, is stored as 0.
        If CDec(DatosDelegacion(1)) < 0 Then DatosDelegacion(1) = "0"

        RegistroFactura.Delegacion = DatosDelegacion(1)
        RegistroFactura.Nombre_Delegacion = DatosDelegacion(2)
        RegistroFactura.Direccion1_Delegacion = DatosDelegacion(3)
        RegistroFactura.Direccion2_Delegacion = DatosDelegacion(4)
        RegistroFactura.CP_Delegacion = DatosDelegacion(5)
        RegistroFactura.Poblacion_Delegacion = DatosDelegacion(6)
        RegistroFactura.Provincia_Delegacion = DatosDelegacion(7)
        RegistroFactura.EMail_Delegacion = DatosDelegacion(8)
        RegistroFactura.Telefono1_Delegacion = DatosDelegacion(9)
        RegistroFactura.Telefono2_Delegacion = DatosDelegacion(10)
        RegistroFactura.TelefonoMovil_Delegacion = DatosDelegacion(11)
        RegistroFactura.Fax_Delegacion = DatosDelegacion(12)

    End Sub

#End Region

#Region "Totales"

    ''' <summary>
    ''' Obtiene los totales de la factura de DOCUMENTOS DE VENTA 
    ''' No las de Remesas
    ''' </summary>
    ''' <param name="TotalesPorIvaCabecera"></param>
    ''' <param name="oCfgCli"></param>
    Private Sub vTotales(ByVal TotalesPorIvaCabecera As Boolean,
                         ByVal oCfgCli As CustomerMaintenance)


        ' Works out the header amounts from the lines in Lin(1) in this order: base before
        ' discount, customer discount, prompt payment, financing, per-rate VAT totals scaled by
        ' those percentages, green point, withholdings and the amount to settle. Each later base
        ' depends on an amount written before it, so the steps cannot be reordered.
        Dim FormaPagoFactura As New PaymentFormNames
        Dim vLFV As FacturasVenta_LineasRow

        Dim IVA As Decimal
        Dim Recargo As Decimal

        ' Total collects the amounts by VAT rate. Asignar refills miImporte for every non-zero
        ' base slot, and miImporte is then added to Total. Both use the internal rounding; the
        ' stored values are rounded in AsignarIva.
        Dim Total As New CapaUtil.zClsDinero(PrecisionRedondeoInterno)

        Dim miImporte As New zClsDinero(PrecisionRedondeoInterno)

        Dim TotalPuntoVerde As Decimal = 0

        Dim Descuento As Decimal
        Dim suma2 As Decimal = 0
        Dim Pcd As Decimal = 0

        Dim TotalCabecera As Decimal


        ' -- Calculo los totales
        TotalCabecera = 0
        For Each vLFV In Lin(1).Select()
            TotalCabecera = TotalCabecera + vLFV.Total_Bases
        Next

        ' Sum of the lines' Total_Bases, rounded by FPrecio; the discount is worked out on this
        ' figure.
        RegistroFactura.Total_Base_Antes_Dto = FPrecio(TotalCabecera)


        ' -- Calculamos el descuento
        If oCfgCli.CustomerRow.Descuento > 0 Then
            RegistroFactura.Porcen_Dto = oCfgCli.CustomerRow.Descuento

            ' The discount takes the sign of the base. A base of 200 at 10% gives 20, while a
            ' credit base of -200 gives -20, because Abs makes FPrecio(-20) positive and the
            ' result is then negated. Importe_Dto is written only when the customer has a
            ' discount.
            Descuento = Sign(oCfgCli.CustomerRow.Descuento) * (Abs(FPrecio(RegistroFactura.Total_Base_Antes_Dto * oCfgCli.CustomerRow.Descuento / 100)))
            If RegistroFactura.Total_Base_Antes_Dto < 0 Then
                RegistroFactura.Importe_Dto = FPrecio(Descuento * -1)
            Else
                RegistroFactura.Importe_Dto = FPrecio(Descuento)
            End If

        End If

        ' -- Calculamos el Pronto Pago

        Dim Porcen_Dto_ProntoPago As Decimal = 0
        Dim Porcen_Financiacion As Decimal = 0

        ' Prompt payment and financing come from the invoice's payment form. If the form cannot be
        ' read, neither is applied and both percentages stay 0 for the scaling below.
        If FormaPagoFactura.Leer(RegistroFactura.Forma_Pago) Then

            If FormaPagoFactura.Datos.Dto_Pronto_Pago > 0 Then
                Porcen_Dto_ProntoPago = FormaPagoFactura.Datos.Dto_Pronto_Pago
                suma2 = 0

                For Each vLFV In Lin(1).Select()
                    suma2 = suma2 + vLFV.Total_Bases
                Next

                ' Prompt payment is worked out after the discount: a base of 200 with 20 off
                ' leaves 180, and 2% of that is 3.60.
                suma2 = suma2 - RegistroFactura.Importe_Dto
                RegistroFactura.Base_Dto_ProntoPago = FPrecio(suma2)

                RegistroFactura.Porcen_Dto_ProntoPago = FormaPagoFactura.Datos.Dto_Pronto_Pago

                Pcd = Sign(FormaPagoFactura.Datos.Dto_Pronto_Pago) * (Abs(FPrecio(RegistroFactura.Base_Dto_ProntoPago * FormaPagoFactura.Datos.Dto_Pronto_Pago / 100)))
                If RegistroFactura.Base_Dto_ProntoPago < 0 Then
                    RegistroFactura.Importe_Dto_ProntoPago = FPrecio(Pcd * -1)
                Else
                    RegistroFactura.Importe_Dto_ProntoPago = FPrecio(Pcd)
                End If


            End If

            ' -- Calculamos la financiación
            If FormaPagoFactura.Datos.Financiacion > 0 Then
                Porcen_Financiacion = FormaPagoFactura.Datos.Financiacion

                suma2 = 0
                For Each vLFV In Lin(1).Select()
                    suma2 = suma2 + vLFV.Total_Bases
                Next
                ' Financing is worked out on what remains after both reductions and is added, not
                ' subtracted: 180 less 3.60 is 176.40, and 5% of that is 8.82.
                suma2 = suma2 - RegistroFactura.Importe_Dto
                suma2 = suma2 - RegistroFactura.Importe_Dto_ProntoPago
                RegistroFactura.Base_Financiacion = FPrecio(suma2)

                RegistroFactura.Porcen_Financiacion = FormaPagoFactura.Datos.Financiacion

                Pcd = Sign(FormaPagoFactura.Datos.Financiacion) * (Abs(FPrecio(RegistroFactura.Base_Financiacion * FormaPagoFactura.Datos.Financiacion / 100)))
                If RegistroFactura.Base_Financiacion < 0 Then
                    RegistroFactura.Importe_Financiacion = FPrecio(Pcd * -1)
                Else
                    RegistroFactura.Importe_Financiacion = FPrecio(Pcd)
                End If

            End If

        End If

        For Each vLFV In Lin(1).Select()


            ' Base 1
            If vLFV.Base1 <> 0 Then
                IVA = vLFV.Porcen_Iva1
                Recargo = vLFV.Porcen_Rec1
                ' With TotalesPorIvaCabecera True each slot's Total_n (base with VAT and
                ' surcharge) is passed, with False its bare base; the flag also goes to Asignar.
                ' Only slots with a non-zero base are counted, whatever their total.
                If TotalesPorIvaCabecera Then
                    miImporte.Asignar(vLFV.Total_1, IVA, TotalesPorIvaCabecera, Recargo)
                End If

                If TotalesPorIvaCabecera = False Then
                    miImporte.Asignar(vLFV.Base1, IVA, TotalesPorIvaCabecera, Recargo)
                End If
                Total = Total + miImporte
            End If

            ' Base 2
            If vLFV.Base2 <> 0 Then
                IVA = vLFV.Porcen_Iva2
                Recargo = vLFV.Porcen_Rec2
                If TotalesPorIvaCabecera Then
                    miImporte.Asignar(vLFV.Total_2, IVA, TotalesPorIvaCabecera, Recargo)
                End If

                If TotalesPorIvaCabecera = False Then
                    miImporte.Asignar(vLFV.Base2, IVA, TotalesPorIvaCabecera, Recargo)
                End If
                Total = Total + miImporte
            End If

            ' Base 3
            If vLFV.Base3 <> 0 Then
                IVA = vLFV.Porcen_Iva3
                Recargo = vLFV.Porcen_Rec3
                If TotalesPorIvaCabecera Then
                    miImporte.Asignar(vLFV.Total_3, IVA, TotalesPorIvaCabecera, Recargo)
                End If

                If TotalesPorIvaCabecera = False Then
                    miImporte.Asignar(vLFV.Base3, IVA, TotalesPorIvaCabecera, Recargo)
                End If
                Total = Total + miImporte
            End If

            ' Base 4
            If vLFV.Base4 <> 0 Then
                IVA = vLFV.Porcen_Iva4
                Recargo = vLFV.Porcen_Rec4
                If TotalesPorIvaCabecera Then
                    miImporte.Asignar(vLFV.Total_4, IVA, TotalesPorIvaCabecera, Recargo)
                End If

                If TotalesPorIvaCabecera = False Then
                    miImporte.Asignar(vLFV.Base4, IVA, TotalesPorIvaCabecera, Recargo)
                End If
                Total = Total + miImporte
            End If

            ' Base 5
            If vLFV.Base5 <> 0 Then
                IVA = vLFV.Porcen_Iva5
                Recargo = vLFV.Porcen_Rec5
                If TotalesPorIvaCabecera Then
                    miImporte.Asignar(vLFV.Total_5, IVA, TotalesPorIvaCabecera, Recargo)
                End If

                If TotalesPorIvaCabecera = False Then
                    miImporte.Asignar(vLFV.Base5, IVA, TotalesPorIvaCabecera, Recargo)
                End If
                Total = Total + miImporte
            End If

            ' The green point is summed separately from the VAT amounts, so the percentages below
            ' do not scale it.
            TotalPuntoVerde += vLFV.Total_Punto_Verde

        Next

        ' -- Calculamos los puntos verdes
        AplicarPuntoVerde()

        ' Guardamos los totales en tabla de IVAS
        If Total.NumeroIvas <> 0 Then

            ' 1. Calculamos el total menos el descuento
            If oCfgCli.CustomerRow.Descuento > 0 Then Total.MultiplicarDinero((100 - oCfgCli.CustomerRow.Descuento) / 100)

            ' 2. ha habido un pronto pago?
            If Porcen_Dto_ProntoPago > 0 Then Total.MultiplicarDinero((100 - Porcen_Dto_ProntoPago) / 100)

            ' 3. ha habido un financiación?
            If Porcen_Financiacion > 0 Then Total.MultiplicarDinero((100 + Porcen_Financiacion) / 100)


            ' The scaling above compounds: 200 at a 10% discount, 2% prompt payment and 5%
            ' financing gives 200 × 0.9 × 0.98 × 1.05 = 185.22, which matches 200 − 20 − 3.60 +
            ' 8.82 on the header. When no line has a non-zero base, this whole block is skipped
            ' and the VAT slots, totals, withholdings and pending amounts are not written.
            Total.OrdenarPorIva()

            ' AsignarIva writes Total_Bases and Total_Factura, which the withholdings below use.
            ' It also reads the green point that AplicarPuntoVerde stored earlier, so both calls
            ' must keep their place.
            AsignarIva(Total)


            RegistroFactura.Total_Punto_Verde = FPrecioParaTotal(TotalPuntoVerde)

            ' aquí se puede calcular la retención de facturas
            If oCfgCli.CustomerRow.Retencion Then


                ' la retención fiscal se calcula con respecto a la base total
                If oCfgCli.CustomerRow.Porcen_Retencion > 0 Then
                    ' Fiscal withholding is worked out on the bases only: bases of 100 at 15% give
                    ' 15.
                    RegistroFactura.Base_Reten_Fiscal = RegistroFactura.Total_Bases
                    RegistroFactura.Porcen_Reten_Fiscal = oCfgCli.CustomerRow.Porcen_Retencion
                    Dim xT As Decimal = RegistroFactura.Base_Reten_Fiscal * RegistroFactura.Porcen_Reten_Fiscal
                    xT = xT / 100
                    RegistroFactura.Importe_Reten_Fiscal = FPrecio(xT)
                End If

                ' la retencion comercial se calcula sobre la base total + iva
                If oCfgCli.CustomerRow.Porcen_Retencion_Comercial > 0 Then
                    ' Commercial withholding is worked out on the invoice total, VAT and green
                    ' point included: 121 at 1% gives 1.21.
                    RegistroFactura.Base_Reten_Comercial = RegistroFactura.Total_Factura
                    RegistroFactura.Porcen_Reten_Comercial = oCfgCli.CustomerRow.Porcen_Retencion_Comercial
                    Dim xT As Decimal = RegistroFactura.Base_Reten_Comercial * RegistroFactura.Porcen_Reten_Comercial
                    xT = xT / 100
                    RegistroFactura.Importe_Reten_Comercial = FPrecio(xT)
                End If

                Dim yt As Decimal
                ' The amount to settle is the total less both withholdings: 121 − 15 − 1.21 =
                ' 104.79.
                yt = RegistroFactura.Total_Factura - RegistroFactura.Importe_Reten_Fiscal
                yt = yt - RegistroFactura.Importe_Reten_Comercial

                RegistroFactura.Total_A_Liquidar = FPrecioParaTotal(yt)

            Else
                RegistroFactura.Total_A_Liquidar = RegistroFactura.Total_Factura
            End If
            ' The whole amount to settle starts as pending and nothing as paid; Calculo_Vtos
            ' splits this same Total_A_Liquidar into due dates.
            RegistroFactura.Cobros_Total_Pendiente = RegistroFactura.Total_A_Liquidar
            RegistroFactura.Cobros_Total_Pagado = 0
        End If


    End Sub

#End Region


#Region "Vtos"


    ''' <summary>
    ''' oCfgCli here is the customer configuration. Payment days and holiday periods come from it,
    ''' while the payment form is read into FormaPagoFactura.
    ''' </summary>
    Private Sub Calculo_Vtos(ByVal oCfgCli As CustomerMaintenance,
                             ByVal oEnumModoFecha As SeriesChecker.DateBasis)


        Dim _ListaVtos As DueInstallment()

        Dim Fecha_Base As DateTime
        Dim Importe As Decimal
        Dim Num_Vtos As Integer
        Dim Dias_Hasta_Primer_Vencimiento As Integer
        Dim Dias_Entre_Vencimientos As Integer

        Dim TipoVto As String = ""


        Dim FormaPagoFactura As New PaymentFormNames


        ' If the payment form cannot be read nothing is done, and any due lines already in Lin(2)
        ' stay as they were.
        If FormaPagoFactura.Leer(RegistroFactura.Forma_Pago) Then

            ' Elegimos o la fecha de factura o la fecha de operacion como fecha base
            If oEnumModoFecha = SeriesChecker.DateBasis.EsFechaFactura Then
                ' oEnumModoFecha picks the start of the payment terms; CargarDesdeAlbaranes always
                ' passes the invoice date.
                Fecha_Base = RegistroFactura.Fecha_Factura
            Else
                Fecha_Base = RegistroFactura.Fecha_Operacion
            End If

            Importe = RegistroFactura.Total_A_Liquidar

            ' A payment form with neither bank receipts nor due dates without receipts gets one
            ' due date on the base date for the whole amount, whatever its number of terms.
            If FormaPagoFactura.Datos.Recibo_Bancario = False AndAlso
                FormaPagoFactura.Datos.EmitirVencimientos_SinRecibos = False Then
                ReDim _ListaVtos(0)
                Num_Vtos = 1
                _ListaVtos(0) = New DueInstallment()
                _ListaVtos(0).Vencimiento = Fecha_Base
                _ListaVtos(0).Importe = RegistroFactura.Total_A_Liquidar

            Else
                Num_Vtos = FormaPagoFactura.Datos.Num_Vencimientos
                Dias_Hasta_Primer_Vencimiento = FormaPagoFactura.Datos.Dias_Hasta_Primer_Vencimiento
                Dias_Entre_Vencimientos = FormaPagoFactura.Datos.Dias_Entre_Vencimientos


                Dim _NumDecimalesImporteTotal As Integer = zDecimales.PrecioParaTotal

                ' TipoVto comes from the customer's two payment days: none set gives "R", exactly
                ' one set gives "U", both set gives "D". CalcularVencimientos also receives the
                ' days themselves.
                If CInt(oCfgCli.CustomerRow.Dia_Pago1) = 0 AndAlso
                    CInt(oCfgCli.CustomerRow.Dia_Pago2) = 0 Then
                    TipoVto = "R"
                End If
                If CInt(oCfgCli.CustomerRow.Dia_Pago1) > 0 AndAlso
                    CInt(oCfgCli.CustomerRow.Dia_Pago2) = 0 Then
                    TipoVto = "U"
                End If
                If CInt(oCfgCli.CustomerRow.Dia_Pago1) = 0 AndAlso
                    CInt(oCfgCli.CustomerRow.Dia_Pago2) > 0 Then
                    TipoVto = "U"
                End If
                If CInt(oCfgCli.CustomerRow.Dia_Pago1) > 0 AndAlso
                    CInt(oCfgCli.CustomerRow.Dia_Pago2) > 0 Then
                    TipoVto = "D"
                End If

                _ListaVtos = StockSummaryBuilder.CalcularVencimientos(Importe, Fecha_Base, Num_Vtos,
                                      Dias_Hasta_Primer_Vencimiento,
                                      Dias_Entre_Vencimientos,
                                      TipoVto,
                                      _NumDecimalesImporteTotal,
                                      oCfgCli.CustomerRow.Dia_Pago1,
                                      oCfgCli.CustomerRow.Dia_Pago2)

                ' With no list returned the method ends here, before the old due lines are
                ' deleted.
                If _ListaVtos Is Nothing Then Exit Sub

            End If


            zSQL.FechaMinima()

            Dim lf As FacturasVenta_VtoRow

            ' Ahora si tengo fecha de inicio y fecha de fin de vacaiones en la configuracion del cliente... entonces
            ' saco los vtos

            For zz As Integer = 0 To Num_Vtos - 1

                ' Each due date is checked against the customer's four holiday periods in order,
                ' bounds included, and only the first period it falls in is applied. A fixed due
                ' date later than the minimum date replaces the date, then any extra days are
                ' added: 10 August in a 1–31 August period with fixed date 1 September and 5 days
                ' becomes 6 September. The loops run to Num_Vtos − 1, so the list must hold at
                ' least that many entries.
                If _ListaVtos(zz).Vencimiento >= oCfgCli.CustomerRow.Fecha_Inicio_Vacaciones1 AndAlso
                    _ListaVtos(zz).Vencimiento <= oCfgCli.CustomerRow.Fecha_Final_Vacaciones1 Then
                    If oCfgCli.CustomerRow.Fecha_Vto_Vacaciones1 > zSQL.FechaMinima() Then
                        _ListaVtos(zz).Vencimiento = oCfgCli.CustomerRow.Fecha_Vto_Vacaciones1
                    End If
                    If oCfgCli.CustomerRow.Dias_Vto_Vacaciones1 > 0 Then
                        _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(oCfgCli.CustomerRow.Dias_Vto_Vacaciones1)
                    End If
                Else
                    If _ListaVtos(zz).Vencimiento >= oCfgCli.CustomerRow.Fecha_Inicio_Vacaciones2 AndAlso
                        _ListaVtos(zz).Vencimiento <= oCfgCli.CustomerRow.Fecha_Final_Vacaciones2 Then
                        If oCfgCli.CustomerRow.Fecha_Vto_Vacaciones2 > zSQL.FechaMinima() Then
                            _ListaVtos(zz).Vencimiento = oCfgCli.CustomerRow.Fecha_Vto_Vacaciones2
                        End If
                        If oCfgCli.CustomerRow.Dias_Vto_Vacaciones2 > 0 Then
                            _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(oCfgCli.CustomerRow.Dias_Vto_Vacaciones2)
                        End If
                    Else
                        If _ListaVtos(zz).Vencimiento >= oCfgCli.CustomerRow.Fecha_Inicio_Vacaciones3 AndAlso
                            _ListaVtos(zz).Vencimiento <= oCfgCli.CustomerRow.Fecha_Final_Vacaciones3 Then
                            If oCfgCli.CustomerRow.Fecha_Vto_Vacaciones3 > zSQL.FechaMinima() Then
                                _ListaVtos(zz).Vencimiento = oCfgCli.CustomerRow.Fecha_Vto_Vacaciones3
                            End If
                            If oCfgCli.CustomerRow.Dias_Vto_Vacaciones3 > 0 Then
                                _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(oCfgCli.CustomerRow.Dias_Vto_Vacaciones3)
                            End If
                        Else
                            If _ListaVtos(zz).Vencimiento >= oCfgCli.CustomerRow.Fecha_Inicio_Vacaciones4 AndAlso
                                _ListaVtos(zz).Vencimiento <= oCfgCli.CustomerRow.Fecha_Final_Vacaciones4 Then
                                If oCfgCli.CustomerRow.Fecha_Vto_Vacaciones4 > zSQL.FechaMinima() Then
                                    _ListaVtos(zz).Vencimiento = oCfgCli.CustomerRow.Fecha_Vto_Vacaciones4
                                End If
                                If oCfgCli.CustomerRow.Dias_Vto_Vacaciones4 > 0 Then
                                    _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(oCfgCli.CustomerRow.Dias_Vto_Vacaciones4)
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            '' Ahora creo las lineas de vencimientos
            '' ---------------------------------
            For Each lf In Lin(2).Select()
                ' Existing due lines are deleted before the new ones are added, so a recalculation
                ' replaces them instead of adding to them.
                lf.Delete()
            Next

            For zz As Integer = 0 To Num_Vtos - 1
                ' Line numbers start at 1. Each due line starts unpaid, outside any remittance and
                ' with the minimum date as payment date, and is marked as a receipt when the
                ' payment form issues bank receipts.
                lf = CType(Lin(2).NewRow, FacturasVenta_VtoRow)
                lf.Serie = RegistroFactura.Serie
                lf.Num_Factura = RegistroFactura.Num_Factura
                lf.Linea = zz + 1
                lf.Importe = _ListaVtos(zz).Importe
                lf.Fecha = _ListaVtos(zz).Vencimiento

                lf.Medio_De_Cobro = 0
                lf.Num_Remesa = 0
                lf.Pagado = False
                lf.Codigo_Cliente = RegistroFactura.Codigo_Cliente
                lf.Fecha_Pago = zSQL.FechaMinima()
                lf.Recibo = FormaPagoFactura.Datos.Recibo_Bancario
                lf.Devolucion = False
                lf.Comentario_Devolucion = ""
                lf.Cobro_Desde_Tpv = False
                lf.Forma_Pago = 0
                lf.Desc_Forma_Pago = ""
                lf.Terminal = 0
                lf.Recibo_Impreso = False
                lf.Cuenta_Bancaria = ""
                lf.Referencia = ""

                Lin(2).Rows.Add(lf)
            Next


        End If

    End Sub

#End Region


#Region "Facturación de albaranes"

    ''' <summary>
    ''' Rounding of the amounts worked out while totalling (before they are stored).
    ''' </summary>
    Private ReadOnly PrecisionRedondeoInterno As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.CalculoPreciso

    ''' <summary>
    ''' The invoice of a customer's delivery notes (Albaranes, those of the payment method and
    ''' branch given): one invoice line per note with its bases by VAT rate, the header from the
    ''' customer (Cliente, read with its branches), its totals and its due dates. The invoice is
    ''' left to be saved by the caller.
    ''' </summary>
    Public Sub CargarDesdeAlbaranes(ByVal Albaranes As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable, ByVal CodigoCliente As Decimal,
                                    ByVal FechaFactura As Date, ByVal FechaOperacion As Date, ByVal Serie As String, ByVal ForzarDecimales As Boolean,
                                    ByVal Delegacion As Decimal, ByVal FormaPago As Decimal, ByVal NumFactura As Decimal, ByVal Cliente As CustomerMaintenance,
                                    ByVal Rectificada As ExportParameters)
        ' Nuevo is called with the series and number first, so the header written below goes into
        ' the row it sets up.
        Nuevo(Serie, NumFactura)
        ' Branch data the caller left empty is filled so vCabeceras can read it: slot 1 takes the
        ' Delegacion code and the rest become empty strings.
        If DatosDelegacion(1) Is Nothing OrElse DatosDelegacion(1) = "" Then DatosDelegacion(1) = Delegacion.ToString()
        For n As Integer = 2 To 12
            If DatosDelegacion(n) Is Nothing Then DatosDelegacion(n) = ""
        Next
        ' The surcharge applies only when the customer row exists and its Recargo_Equiv column is
        ' present and true; a null column counts as no surcharge.
        Dim ConRecargo As Boolean = Cliente.CustomerRow IsNot Nothing AndAlso Not Cliente.CustomerRow.IsNull("Recargo_Equiv") AndAlso CBool(Cliente.CustomerRow("Recargo_Equiv"))
        vCabeceras(FormaPago, NumFactura, CodigoCliente, Serie, FechaFactura, FechaOperacion, ConRecargo, Delegacion, Cliente, Rectificada)
        ' In ObtenerFacturaInfo this flag decides whether the fiscal control receives a rectifying
        ' invoice and its rectified data.
        RegistroFactura.Es_FraRectificada = Rectificada IsNot Nothing

        Dim Linea As Decimal = 0
        ' Notes are taken by date, then by number, so line numbers follow that order. A note of
        ' another customer or payment form is skipped without using a line number; the branch is
        ' not checked here.
        For Each Albaran As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In Albaranes.Select("", "Fecha_Albaran, Num_Albaran")
            If Albaran.Codigo_Cliente <> CodigoCliente OrElse Albaran.Forma_Pago <> FormaPago Then Continue For
            Linea += 1
            Dim L As FacturasVenta_LineasRow = CType(Lin(1).NewRow, FacturasVenta_LineasRow)
            L.Serie = Serie
            L.Num_Factura = NumFactura
            L.Linea = Linea
            L.Serie_Albaran = Albaran.Serie
            L.Num_Albaran = Albaran.Num_Albaran
            L.Fecha_Albaran = Albaran.Fecha_Albaran
            L.Referencia_Albaran = If(Albaran.IsNull("Referencia"), "", Albaran.Referencia)
            For n As Integer = 1 To 5
                ' Columns are copied by name for the five rate slots. Total_n is base plus VAT
                ' plus surcharge, for example 100 + 21 + 5.20 = 126.20.
                L("Base" & n) = Albaran("Base" & n)
                L("Porcen_Iva" & n) = Albaran("Porcen_Iva" & n)
                L("Impor_Iva" & n) = Albaran("Impor_Iva" & n)
                L("Porcen_Rec" & n) = Albaran("Porcen_Rec" & n)
                L("Impor_Rec" & n) = Albaran("Impor_Rec" & n)
                L("Total_" & n) = CDec(Albaran("Base" & n)) + CDec(Albaran("Impor_Iva" & n)) + CDec(Albaran("Impor_Rec" & n))
            Next
            L.Total_Bases = Albaran.Total_Bases
            L.Total_Ivas = Albaran.Total_Ivas
            L.Total_Recargos = Albaran.Total_Rec
            ' A null green point on the note counts as 0.
            L.Total_Punto_Verde = If(Albaran.IsNull("Total_Punto_Verde"), 0D, Albaran.Total_Punto_Verde)
            L.Total = Albaran.Total_Albaran
            Lin(1).Rows.Add(L)
        Next

        ' False makes vTotales group the bare bases by rate rather than the slot totals built
        ' above.
        vTotales(False, Cliente)
        ' ForzarDecimales rounds the two totals to total precision after vTotales, so the due
        ' dates below split the rounded amount to settle.
        If ForzarDecimales Then
            RegistroFactura.Total_Factura = zDecimales.FPrecioParaTotal(RegistroFactura.Total_Factura)
            RegistroFactura.Total_A_Liquidar = zDecimales.FPrecioParaTotal(RegistroFactura.Total_A_Liquidar)
        End If
        ' Due dates are worked out only when the instance was built with ConVencimientos.
        If Lin(2) IsNot Nothing Then Calculo_Vtos(Cliente, SeriesChecker.DateBasis.EsFechaFactura)
    End Sub

    ''' <summary>
    ''' The green point of the invoice: the sum of its lines'.
    ''' </summary>
    Private Sub AplicarPuntoVerde()
        Dim Total As Decimal = 0
        For Each L As FacturasVenta_LineasRow In Lin(1).Select()
            Total += L.Total_Punto_Verde
        Next
        ' The sum is rounded once, after all lines are added, not line by line.
        RegistroFactura.Total_Punto_Verde = zDecimales.FPrecioParaTotal(Total)
    End Sub

    ''' <summary>
    ''' The header's bases, VAT and surcharge by rate (up to five) and its totals, from the amounts
    ''' worked out.
    ''' </summary>
    Private Sub AsignarIva(ByVal Total As zClsDinero)
        Dim TotalBases, TotalIvas, TotalRec As Decimal
        ' All five slots are written every time, and slots beyond the number of rates are zeroed.
        ' Each amount is rounded before it is added, so Total_Bases is the sum of the rounded slot
        ' bases.
        For n As Integer = 0 To 4
            Dim Base As Decimal = 0, Iva As Decimal = 0, Rec As Decimal = 0, PIva As Decimal = 0, PRec As Decimal = 0
            If n < Total.NumeroIvas Then
                Dim D As zClsDineroUnitario = Total.Desglose(n)
                Base = zDecimales.FPrecioParaTotal(D.ValorBase)
                Iva = zDecimales.FPrecioParaTotal(D.ValorIva)
                ' Without surcharge, surcharge amounts and rates are written as 0 even when the
                ' lines carried them.
                Rec = If(LlevaRecargo, zDecimales.FPrecioParaTotal(D.ValorRE), 0D)
                PIva = D.Iva
                PRec = If(LlevaRecargo, D.RecargoEquiv, 0D)
            End If
            RegistroFactura("Base" & (n + 1)) = Base
            RegistroFactura("Impor_Iva" & (n + 1)) = Iva
            RegistroFactura("Impor_Rec" & (n + 1)) = Rec
            RegistroFactura("Porcen_Iva" & (n + 1)) = PIva
            RegistroFactura("Porcen_Rec" & (n + 1)) = PRec
            TotalBases += Base
            TotalIvas += Iva
            TotalRec += Rec
        Next
        RegistroFactura.Total_Bases = TotalBases
        RegistroFactura.Total_Ivas = TotalIvas
        RegistroFactura.Total_Rec = TotalRec
        ' Total_Factura also includes the green point, so that amount must be stored before this
        ' call.
        RegistroFactura.Total_Factura = TotalBases + TotalIvas + TotalRec + RegistroFactura.Total_Punto_Verde
    End Sub

    ''' <summary>
    ''' The header of an invoice, Nothing when it does not exist.
    ''' </summary>
    Public Shared Function ObtenerCabeceraFactura(ByVal Serie As String, ByVal Numero As Decimal) As FacturasVenta_CabeceraRow
        ' Built without lines or due dates because only the header is needed; Nothing comes back
        ' when Leer finds no invoice.
        Dim Factura As New NativeInvoiceDocument(False, False)
        If Not Factura.Leer(Serie, Numero) Then Return Nothing
        Return Factura.RegistroFactura
    End Function

    ''' <summary>
    ''' Prints the invoice read with the design Informe, Copias times. Mensaje comes back with the
    ''' error, "" when it printed.
    ''' </summary>
    Public Sub ImprimirInforme(ByVal Informe As String, ByVal Copias As Integer, ByVal Configuracion As zClsImpresion.ConfiguracionImpresora, ByRef Mensaje As String)
        Mensaje = ""
        ' If the design does not load, its name comes back in Mensaje as the error.
        Dim Impresion As zClsImpresion = If(Configuracion Is Nothing, zClsImpresion.CargarDisenyoDesdeXML(Informe), zClsImpresion.CargarDisenyoDesdeXML(Informe, Configuracion))
        If Impresion Is Nothing Then
            Mensaje = Informe
            Return
        End If
        Dim Datos As ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion = GetPrintData()
        ' A Copias of 0 or less still prints once. The first copy that returns a message stops
        ' printing, and in that case the count is not raised and nothing is saved.
        For n As Integer = 1 To Math.Max(1, Copias)
            Mensaje = Impresion.ImprimirDisenyo(False, RegistroFactura.Table.DataSet, RegistroFactura.Table)
            If Mensaje <> "" Then Return
        Next
        ' The count rises by one per call, not per copy, and the header is saved at once through
        ' Grabar.
        RegistroFactura.Num_Impresiones += 1
        Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' The invoice read printed to a PDF file with the design Informe. Returns "" or the error.
    ''' </summary>
    Public Function InformePDF(ByVal Informe As String) As String
        ' The file name parts are the invoice design mask, the series and the number without
        ' decimals. Unlike ImprimirInforme, this leaves the print count unchanged and saves
        ' nothing.
        Dim Configuracion As New zClsImpresion.ConfiguracionImpresora(zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV, RegistroFactura.Serie, RegistroFactura.Num_Factura.ToString("0"))
        Dim Impresion As zClsImpresion = zClsImpresion.CargarDisenyoDesdeXML(Informe, Configuracion)
        If Impresion Is Nothing Then Return Informe
        Return Impresion.ImprimirDisenyo(False, RegistroFactura.Table.DataSet, RegistroFactura.Table)
    End Function

    ''' <summary>
    ''' The invoice's data for its print design.
    ''' </summary>
    Public Function GetPrintData() As ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion Implements IPrintableDesign.GetPrintData
        ' Constraint checks are off so the header and lines can be imported without the rest of
        ' their dataset. Only the header and Lin(1) are copied, due dates are left out, and with
        ' no data the tables come back empty.
        Dim Ds As New CapaDatos_Gestion.DsFacturasGestion With {.EnforceConstraints = False}
        If HayDatos() Then
            Ds.FacturasVenta_Cabecera.ImportRow(RegistroFactura)
            If Lin(1) IsNot Nothing Then
                For Each L As DataRow In Lin(1).Select()
                    Ds.FacturasVenta_Lineas.ImportRow(L)
                Next
            End If
        End If
        Return New ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion(Ds, Ds.FacturasVenta_Cabecera)
    End Function

#End Region

#Region "IDocumentoFiscalNativo"
    Public Property VendedorNIF As String Implements IDocumentoFiscalNativo.VendedorNIF
        Get
            ' vCabeceras clears this field, so a value set here before the invoice is built is
            ' lost.
            Return RegistroFactura.VendedorNIF
        End Get
        Set(value As String)
            RegistroFactura.VendedorNIF = value
        End Set
    End Property

    Public Sub AsignaResultadoFirma(sQR As String, sIdentificativo As String, sIdentificativoSub1 As String, sIdentificativoSub2 As String) Implements IDocumentoFiscalNativo.AsignaResultadoFirma
        ' The signature result is only stored in the header; GrabarCorreccion saves it.
        RegistroFactura.ControlFiscalQR = sQR
        RegistroFactura.ControlFiscalIdentificativo = sIdentificativo
        RegistroFactura.ControlFiscalIdentificativo1 = sIdentificativoSub1
        RegistroFactura.ControlFiscalIdentificativo2 = sIdentificativoSub2
    End Sub

    ''' <summary>
    ''' Invoices of delivery notes are made in the back office, not on a sale terminal.
    ''' </summary>
    Public Function TerminalDeFactura() As Integer Implements IDocumentoFiscalNativo.TerminalDeFactura
        ' Matches the "0" sent as CabeceraFactura_Terminal in ObtenerFacturaInfo.
        Return 0
    End Function

    Public Function SerieDeFactura() As String Implements IDocumentoFiscalNativo.SerieDeFactura
        Return RegistroFactura.Serie
    End Function

    Public Sub GrabarCorreccion() Implements IDocumentoFiscalNativo.GrabarCorreccion
        ' The same save that ImprimirInforme does after printing.
        Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' The invoice as the fiscal control sends it: its customer, header and one line per delivery
    ''' note invoiced (its bases at each VAT rate).
    ''' </summary>
    Public Function ObtenerFacturaInfo(InfoGlobal As InfoGlobalControlFiscal, InfoFraRectificada As Object, Optional EsChequeo As Boolean = False, Optional RecargarInfoCliente As Boolean = False) As FacturaInfo Implements IDocumentoFiscalNativo.ObtenerFacturaInfo
        Dim Info As New FacturaInfo
        Info.TipoDocumento = If(RegistroFactura.Es_FraRectificada, EnumeracionesFiscales.TipoDocumentoEmitir.RectificativaFactura, EnumeracionesFiscales.TipoDocumentoEmitir.Factura)
        ' The rectified invoice's series, number, date and amount are sent only when
        ' Es_FraRectificada is set.
        If RegistroFactura.Es_FraRectificada Then
            Info.FacturaRectificada_Serie = RegistroFactura.Fra_Rectidicada_Serie
            Info.FacturaRectificada_Numero = RegistroFactura.Fra_Rectificada_NumFactura.ToString("0")
            Info.FacturaRectificada_Fecha = RegistroFactura.Fra_Rectificada_Fecha
            Info.FacturaRectificada_ImporteTotal = RegistroFactura.Fra_Rectificada_Importe
        End If
        Info.Destinatario_Identificador.AsignarDesdeTipoDocumento_Cliente(RegistroFactura.Nif_Cliente, RegistroFactura.TipoDocumento_Cliente, RegistroFactura.CodigoPaisResidencia_Cliente)
        ' The long fiscal name is used when it is not blank, else the fiscal name.
        Info.Destinatario_Descripcion = If(RegistroFactura.Nombre_Fiscal_Largo.Trim() <> "", RegistroFactura.Nombre_Fiscal_Largo, RegistroFactura.Nombre_Fiscal)
        Info.Destinatario_CodigoPostal = RegistroFactura.CP_Cliente
        Info.Destinatario_Direccion = RegistroFactura.Direccion1_Cliente
        Info.CabeceraFactura_Serie = RegistroFactura.Serie
        Info.CabeceraFactura_Numero = RegistroFactura.Num_Factura.ToString("0")
        Info.CabeceraFactura_Terminal = "0"
        Info.CabeceraFactura_FechaHora = RegistroFactura.Fecha_Sistema
        Info.CabeceraFactura_FechaOperacion = RegistroFactura.Fecha_Operacion
        Info.CabeceraFactura_Descripcion = RegistroFactura.Serie & "-" & RegistroFactura.Num_Factura.ToString("0")
        Info.CabeceraFactura_ImporteTotal = RegistroFactura.Total_Factura
        Info.ControlarDesajusteLineas = True
        ' Each non-zero rate slot of each line becomes one fiscal line, described by the note's
        ' series and number, so a note with bases at two rates gives two fiscal lines with the
        ' same description. Each one is sent as a product line under the non-exempt,
        ' non-reverse-charge VAT operation type.
        For Each L As FacturasVenta_LineasRow In Lin(1).Select()
            For n As Integer = 1 To 5
                Dim Base As Decimal = CDec(L("Base" & n))
                If Base = 0 Then Continue For
                Info.Lineas.Add(New FacturaInfo_Linea(L.Serie_Albaran & "-" & L.Num_Albaran.ToString("0"), 1D, CDec(L("Total_" & n)), Base, CDec(L("Porcen_Iva" & n)), Base,
                                                      EnumeracionesFiscales.TipoItemLinea.Producto, EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo,
                                                      CDec(L("Impor_Iva" & n)), CDec(L("Porcen_Rec" & n)), CDec(L("Impor_Rec" & n)), 0D, 0D))
            Next
        Next
        Return Info
    End Function
#End Region

End Class
