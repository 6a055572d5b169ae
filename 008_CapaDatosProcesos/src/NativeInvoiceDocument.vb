Imports System.Math
Imports CapaDatos_Gestion.DsFacturasGestion
Imports CapaUtil
Imports CapaUtil.zDecimales
Imports ControlFiscal


Partial Public Class NativeInvoiceDocument
    Inherits zMantenimiento
    Implements IDocumentoFiscalNativo, IPrintableDesign

#Region "Declaraciones"
    Public RegistroFactura As FacturasVenta_CabeceraRow

    ''' <summary>
    ''' The branch the invoice goes to, slots 1 to 12 in the order vCabeceras copies them: code,
    ''' name, two address lines, postal code, town, province, e-mail, two phones, mobile, fax.
    ''' </summary>
    Public DatosDelegacion(12) As String

    Public LlevaRecargo As Boolean
    Public Confirmada As Boolean

    ''' <summary>
    ''' ConLineas links the invoice lines (Lin(1)), ConVencimientos the due dates (Lin(2)).
    ''' </summary>
    Public Sub New(ByVal ConLineas As Boolean, ByVal ConVencimientos As Boolean)
        MyBase.New(0)

        Dim Ds As New CapaDatos_Gestion.DsFacturasGestion
        EnlaceCabecera(Ds.FacturasVenta_Cabecera)
        If ConLineas Then EnlaceLineas(1, Ds.FacturasVenta_Lineas)
        If ConVencimientos Then EnlaceLineas(2, Ds.FacturasVenta_Vto)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        RegistroFactura = DirectCast(dr, FacturasVenta_CabeceraRow)
    End Sub
#End Region

#Region "Cabecera"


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

        RegistroFactura.Inicio_Cta_IBAN = oCfgCli.CustomerRow.Inicio_Cta_IBAN
        RegistroFactura.Cuenta_Corriente = oCfgCli.CustomerRow.Cuenta_Corriente
        RegistroFactura.Tipo_Remesa = oCfgCli.CustomerRow.Tipo_Remesa

        ' Every rectified-invoice field is written in both branches, so none keeps a value from an
        ' earlier fill of RegistroFactura.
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

        ' The branch shipping address is used only when a branch code above zero is given and the
        ' customer flag asks for it; otherwise the customer's own shipping data is copied.
        If CodigoDelegacionCliente > 0 Then
            If oCfgCli.CustomerRow.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion Then
                Dim dr As CapaDatos.DsClientes.Clientes_DelegacionesRow
                dr = oCfgCli.ObtenerDelegacion(CodigoDelegacionCliente)
                RegistroFactura.Direccion1_Envio = dr.Direccion1
                RegistroFactura.Direccion2_Envio = dr.Direccion2
                RegistroFactura.CP_Envio = dr.Codigo_Postal
                RegistroFactura.Poblacion_Envio = dr.Poblacion
                RegistroFactura.Provincia_Envio = dr.Provincia
                RegistroFactura.EMail_Envio = dr.E_Mail
                RegistroFactura.Telefono1_Envio = dr.Telefono1
                RegistroFactura.Telefono2_Envio = dr.Telefono2
                ' The mobile shipping phone is always blank, whatever the address source.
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

        RegistroFactura.VendedorNIF = ""
        RegistroFactura.Fecha_Sistema = DateTime.Now

        ' CDec throws if element 1 is not numeric. A negative branch code is stored as "0" before
        ' elements 1 to 12 are copied in this fixed order.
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


        Dim Oficar As New PaymentFormNames
        Dim vLFV As FacturasVenta_LineasRow

        Dim IVA As Decimal
        Dim Recargo As Decimal

        Dim Total As New CapaUtil.zClsDinero(PrecisionRedondeoInterno)

        Dim miImporte As New zClsDinero(PrecisionRedondeoInterno)

        Dim TotalPuntoVerde As Decimal = 0

        Dim Descuento As Decimal
        Dim suma2 As Decimal = 0
        Dim Pcd As Decimal = 0

        Dim TotalCabecera As Decimal


        ' -- Calculo los totales
        TotalCabecera = 0
        ' DataTable.Select() with no arguments skips rows marked deleted, so removed lines do not
        ' count toward the base.
        For Each vLFV In Lin(1).Select()
            TotalCabecera = TotalCabecera + vLFV.Total_Bases
        Next

        RegistroFactura.Total_Base_Antes_Dto = FPrecio(TotalCabecera)


        ' -- Calculamos el descuento
        If oCfgCli.CustomerRow.Descuento > 0 Then
            RegistroFactura.Porcen_Dto = oCfgCli.CustomerRow.Descuento

            ' The amount takes the sign of the base. Example: base 1000 at 10% gives 100, and base
            ' -200 at 10% gives -20.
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

        ' If the payment form cannot be read, no prompt-payment or financing is applied and both
        ' percentages stay 0 for the per-rate step below.
        If Oficar.Leer(RegistroFactura.Forma_Pago) Then

            If Oficar.Datos.Dto_Pronto_Pago > 0 Then
                Porcen_Dto_ProntoPago = Oficar.Datos.Dto_Pronto_Pago
                suma2 = 0

                For Each vLFV In Lin(1).Select()
                    suma2 = suma2 + vLFV.Total_Bases
                Next

                ' Prompt payment is computed after the header discount. Example: 1000 less 100 is
                ' a base of 900, and 2% of it is 18.
                suma2 = suma2 - RegistroFactura.Importe_Dto
                RegistroFactura.Base_Dto_ProntoPago = FPrecio(suma2)

                RegistroFactura.Porcen_Dto_ProntoPago = Oficar.Datos.Dto_Pronto_Pago

                Pcd = Sign(Oficar.Datos.Dto_Pronto_Pago) * (Abs(FPrecio(RegistroFactura.Base_Dto_ProntoPago * Oficar.Datos.Dto_Pronto_Pago / 100)))
                If RegistroFactura.Base_Dto_ProntoPago < 0 Then
                    RegistroFactura.Importe_Dto_ProntoPago = FPrecio(Pcd * -1)
                Else
                    RegistroFactura.Importe_Dto_ProntoPago = FPrecio(Pcd)
                End If


            End If

            ' -- Calculamos la financiación
            If Oficar.Datos.Financiacion > 0 Then
                Porcen_Financiacion = Oficar.Datos.Financiacion

                suma2 = 0
                For Each vLFV In Lin(1).Select()
                    suma2 = suma2 + vLFV.Total_Bases
                Next
                ' Financing is computed after both discounts. Example: 1000 - 100 - 18 = 882, and
                ' 5% of it is 44.10.
                suma2 = suma2 - RegistroFactura.Importe_Dto
                suma2 = suma2 - RegistroFactura.Importe_Dto_ProntoPago
                RegistroFactura.Base_Financiacion = FPrecio(suma2)

                RegistroFactura.Porcen_Financiacion = Oficar.Datos.Financiacion

                Pcd = Sign(Oficar.Datos.Financiacion) * (Abs(FPrecio(RegistroFactura.Base_Financiacion * Oficar.Datos.Financiacion / 100)))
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
                ' When TotalesPorIvaCabecera is set, the line total is passed instead of the bare
                ' base.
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

            ' Accumulated for every line, even when all five bases are zero.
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


            Total.OrdenarPorIva()

            ' AsignarIva receives the final per-rate totals. The retentions below read Total_Bases
            ' and Total_Factura from the header afterwards.
            AsignarIva(Total)


            RegistroFactura.Total_Punto_Verde = FPrecioParaTotal(TotalPuntoVerde)

            ' aquí se puede calcular la retención de facturas
            If oCfgCli.CustomerRow.Retencion Then


                ' la retención fiscal se calcula con respecto a la base total
                If oCfgCli.CustomerRow.Porcen_Retencion > 0 Then
                    ' Example: bases of 1000 at 15% give a fiscal retention of 150.
                    RegistroFactura.Base_Reten_Fiscal = RegistroFactura.Total_Bases
                    RegistroFactura.Porcen_Reten_Fiscal = oCfgCli.CustomerRow.Porcen_Retencion
                    Dim xT As Decimal = RegistroFactura.Base_Reten_Fiscal * RegistroFactura.Porcen_Reten_Fiscal
                    xT = xT / 100
                    RegistroFactura.Importe_Reten_Fiscal = FPrecio(xT)
                End If

                ' la retencion comercial se calcula sobre la base total + iva
                If oCfgCli.CustomerRow.Porcen_Retencion_Comercial > 0 Then
                    ' Example: an invoice total of 1210 at 1% gives 12.10. The amount to settle is
                    ' then 1210 - 150 - 12.10 = 1047.90.
                    RegistroFactura.Base_Reten_Comercial = RegistroFactura.Total_Factura
                    RegistroFactura.Porcen_Reten_Comercial = oCfgCli.CustomerRow.Porcen_Retencion_Comercial
                    Dim xT As Decimal = RegistroFactura.Base_Reten_Comercial * RegistroFactura.Porcen_Reten_Comercial
                    xT = xT / 100
                    RegistroFactura.Importe_Reten_Comercial = FPrecio(xT)
                End If

                Dim yt As Decimal
                yt = RegistroFactura.Total_Factura - RegistroFactura.Importe_Reten_Fiscal
                yt = yt - RegistroFactura.Importe_Reten_Comercial

                RegistroFactura.Total_A_Liquidar = FPrecioParaTotal(yt)

            Else
                RegistroFactura.Total_A_Liquidar = RegistroFactura.Total_Factura
            End If
            ' A new invoice starts fully pending, with nothing collected.
            RegistroFactura.Cobros_Total_Pendiente = RegistroFactura.Total_A_Liquidar
            RegistroFactura.Cobros_Total_Pagado = 0
        End If


    End Sub

#End Region


#Region "Vtos"


    ''' <summary>
    ''' Oficar here is the customer configuration. Payment days and holiday periods come from it,
    ''' while the payment form is read into Oficar2.
    ''' </summary>
    Private Sub Calculo_Vtos(ByVal Oficar As CustomerMaintenance,
                             ByVal oEnumModoFecha As SeriesChecker.DateBasis)


        Dim _ListaVtos As DueInstallment()

        Dim Fecha_Base As DateTime
        Dim Importe As Decimal
        Dim Num_Vtos As Integer
        Dim Dias_Hasta_Primer_Vencimiento As Integer
        Dim Dias_Entre_Vencimientos As Integer

        Dim TipoVto As String = ""


        Dim Oficar2 As New PaymentFormNames


        ' If the payment form cannot be read, the existing installment rows are left untouched.
        If Oficar2.Leer(RegistroFactura.Forma_Pago) Then

            ' Elegimos o la fecha de factura o la fecha de operacion como fecha base
            If oEnumModoFecha = SeriesChecker.DateBasis.EsFechaFactura Then
                Fecha_Base = RegistroFactura.Fecha_Factura
            Else
                Fecha_Base = RegistroFactura.Fecha_Operacion
            End If

            Importe = RegistroFactura.Total_A_Liquidar

            ' Without bank receipts, and without due dates issued without receipts, a single
            ' installment falls on the base date for the full amount.
            If Oficar2.Datos.Recibo_Bancario = False AndAlso
                Oficar2.Datos.EmitirVencimientos_SinRecibos = False Then
                ReDim _ListaVtos(0)
                Num_Vtos = 1
                _ListaVtos(0) = New DueInstallment()
                _ListaVtos(0).Vencimiento = Fecha_Base
                _ListaVtos(0).Importe = RegistroFactura.Total_A_Liquidar

            Else
                Num_Vtos = Oficar2.Datos.Num_Vencimientos
                Dias_Hasta_Primer_Vencimiento = Oficar2.Datos.Dias_Hasta_Primer_Vencimiento
                Dias_Entre_Vencimientos = Oficar2.Datos.Dias_Entre_Vencimientos


                Dim _NumDecimalesImporteTotal As Integer = zDecimales.PrecioParaTotal

                ' TipoVto is "R" when there are no payment days, "U" when exactly one is set, and
                ' "D" when both are set.
                If CInt(Oficar.CustomerRow.Dia_Pago1) = 0 AndAlso
                    CInt(Oficar.CustomerRow.Dia_Pago2) = 0 Then
                    TipoVto = "R"
                End If
                If CInt(Oficar.CustomerRow.Dia_Pago1) > 0 AndAlso
                    CInt(Oficar.CustomerRow.Dia_Pago2) = 0 Then
                    TipoVto = "U"
                End If
                If CInt(Oficar.CustomerRow.Dia_Pago1) = 0 AndAlso
                    CInt(Oficar.CustomerRow.Dia_Pago2) > 0 Then
                    TipoVto = "U"
                End If
                If CInt(Oficar.CustomerRow.Dia_Pago1) > 0 AndAlso
                    CInt(Oficar.CustomerRow.Dia_Pago2) > 0 Then
                    TipoVto = "D"
                End If

                _ListaVtos = StockSummaryBuilder.CalcularVencimientos(Importe, Fecha_Base, Num_Vtos,
                                      Dias_Hasta_Primer_Vencimiento,
                                      Dias_Entre_Vencimientos,
                                      TipoVto,
                                      _NumDecimalesImporteTotal,
                                      Oficar.CustomerRow.Dia_Pago1,
                                      Oficar.CustomerRow.Dia_Pago2)

                ' Returning here leaves the earlier installment rows in place, because they are
                ' deleted only further down.
                If _ListaVtos Is Nothing Then Exit Sub

            End If


            zSQL.FechaMinima()

            Dim lf As FacturasVenta_VtoRow

            ' Ahora si tengo fecha de inicio y fecha de fin de vacaiones en la configuracion del cliente... entonces
            ' saco los vtos

            For zz As Integer = 0 To Num_Vtos - 1

                ' Periods are checked in order 1 to 4 and only the first match moves the date. A
                ' moved date is not checked again against the other periods.
                If _ListaVtos(zz).Vencimiento >= Oficar.CustomerRow.Fecha_Inicio_Vacaciones1 AndAlso
                    _ListaVtos(zz).Vencimiento <= Oficar.CustomerRow.Fecha_Final_Vacaciones1 Then
                    ' A fixed date replaces the due date, and the day count is then added to
                    ' whichever date results. Example: 10 Aug in period 1, with a fixed date of 1
                    ' Sep and 5 days, becomes 6 Sep.
                    If Oficar.CustomerRow.Fecha_Vto_Vacaciones1 > zSQL.FechaMinima() Then
                        _ListaVtos(zz).Vencimiento = Oficar.CustomerRow.Fecha_Vto_Vacaciones1
                    End If
                    If Oficar.CustomerRow.Dias_Vto_Vacaciones1 > 0 Then
                        _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(Oficar.CustomerRow.Dias_Vto_Vacaciones1)
                    End If
                Else
                    If _ListaVtos(zz).Vencimiento >= Oficar.CustomerRow.Fecha_Inicio_Vacaciones2 AndAlso
                        _ListaVtos(zz).Vencimiento <= Oficar.CustomerRow.Fecha_Final_Vacaciones2 Then
                        If Oficar.CustomerRow.Fecha_Vto_Vacaciones2 > zSQL.FechaMinima() Then
                            _ListaVtos(zz).Vencimiento = Oficar.CustomerRow.Fecha_Vto_Vacaciones2
                        End If
                        If Oficar.CustomerRow.Dias_Vto_Vacaciones2 > 0 Then
                            _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(Oficar.CustomerRow.Dias_Vto_Vacaciones2)
                        End If
                    Else
                        If _ListaVtos(zz).Vencimiento >= Oficar.CustomerRow.Fecha_Inicio_Vacaciones3 AndAlso
                            _ListaVtos(zz).Vencimiento <= Oficar.CustomerRow.Fecha_Final_Vacaciones3 Then
                            If Oficar.CustomerRow.Fecha_Vto_Vacaciones3 > zSQL.FechaMinima() Then
                                _ListaVtos(zz).Vencimiento = Oficar.CustomerRow.Fecha_Vto_Vacaciones3
                            End If
                            If Oficar.CustomerRow.Dias_Vto_Vacaciones3 > 0 Then
                                _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(Oficar.CustomerRow.Dias_Vto_Vacaciones3)
                            End If
                        Else
                            If _ListaVtos(zz).Vencimiento >= Oficar.CustomerRow.Fecha_Inicio_Vacaciones4 AndAlso
                                _ListaVtos(zz).Vencimiento <= Oficar.CustomerRow.Fecha_Final_Vacaciones4 Then
                                If Oficar.CustomerRow.Fecha_Vto_Vacaciones4 > zSQL.FechaMinima() Then
                                    _ListaVtos(zz).Vencimiento = Oficar.CustomerRow.Fecha_Vto_Vacaciones4
                                End If
                                If Oficar.CustomerRow.Dias_Vto_Vacaciones4 > 0 Then
                                    _ListaVtos(zz).Vencimiento = _ListaVtos(zz).Vencimiento.AddDays(Oficar.CustomerRow.Dias_Vto_Vacaciones4)
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            '' Ahora creo las lineas de vencimientos
            '' ---------------------------------
            For Each lf In Lin(2).Select()
                lf.Delete()
            Next

            For zz As Integer = 0 To Num_Vtos - 1
                lf = CType(Lin(2).NewRow, FacturasVenta_VtoRow)
                lf.Serie = RegistroFactura.Serie
                lf.Num_Factura = RegistroFactura.Num_Factura
                ' Lines are numbered from 1.
                lf.Linea = zz + 1
                lf.Importe = _ListaVtos(zz).Importe
                lf.Fecha = _ListaVtos(zz).Vencimiento

                ' Collection fields start empty, and FechaMinima marks the installment as not yet
                ' paid.
                lf.Medio_De_Cobro = 0
                lf.Num_Remesa = 0
                lf.Pagado = False
                lf.Codigo_Cliente = RegistroFactura.Codigo_Cliente
                lf.Fecha_Pago = zSQL.FechaMinima()
                ' Each installment is flagged as a receipt only when the payment form uses bank
                ' receipts.
                lf.Recibo = Oficar2.Datos.Recibo_Bancario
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


End Class
