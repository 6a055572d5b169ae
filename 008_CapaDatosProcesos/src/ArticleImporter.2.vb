Option Strict Off
Option Explicit On

Imports CapaUtil

Partial Public Class ArticleImporter
    ''' <summary>
    ''' May be Nothing. Every call goes through ?.Invoke, so progress messages are optional.
    ''' </summary>
    Private _progressHandler As ProgressHandler

    ''' <summary>
    ''' Imports every customer record from the legacy FATS client file. Returns an empty string on
    ''' success, or a message when the file cannot be loaded or a save fails without a column-level
    ''' error.
    ''' </summary>
    Public Function ImportCustomers(ByVal flag As Boolean) As String
        Dim table As DataTable = New DataTable
        Dim row As DataRow
        Dim fatsRow As New DatarowFATS
        ' One instance serves every record. Each record starts with Nuevo on this same object.
        Dim customer As New CustomerMaintenance(Nothing, False, False, False, False)
        Dim clientTypeEditor As New ClientTypeEditor
        Dim remittanceType As New InvoiceRecord2

        Dim clientTypeCode As Integer
        Dim remittanceTypeCode As Integer

        _progressHandler?.Invoke("Importando Tablas de Clientes...")

        'Obtener Tipo Cliente 1
        If Not AppConfiguration.aboe() Then
            ' The generic client type is only created when aboe() is false. In that same case
            ' every imported customer gets this type, while otherwise the type comes from field
            ' 53.
            clientTypeCode = 1

            clientTypeEditor.Nuevo(1)
            clientTypeEditor.akfa.Descripcion = "Tipo Genérico"

            ' If the save fails the code falls back to 0. Customers are still imported with
            ' Tipo_Cliente 0.
            If Not clientTypeEditor.Grabar(False, True, True, True) Then
                clientTypeCode = 0
            End If

        End If

        ' The generic remittance type is created on every run and assigned to every customer. A
        ' failed save leaves the code at 0.
        remittanceTypeCode = 1
        remittanceType.Nuevo(1)
        remittanceType.akfc.Descripcion = "Remesa Genérica"
        If Not remittanceType.Grabar(False, True, True, True) Then
            remittanceTypeCode = 0
        End If

        'Clientes
        table = LoadFatsTable(ArchivoFats.Clientes, OrderByFats.CodigoCliente, 65)

        ' By this point the generic client and remittance types have already been saved, even
        ' though no customers are imported.
        If table Is Nothing Then
            ImportCustomers = "Error cargando información FATS de Clientes"
            Exit Function
        End If

        WriteLog("--- CLIENTES ---", 1)
        ' Select() without a filter returns every row of the table.
        For Each row In table.Select
            fatsRow.Enlazar(row)
            _progressHandler?.Invoke("Importando Cliente " & fatsRow.CampoCodigo(1) & "...")

            customer.Nuevo(fatsRow.CampoCodigo(1))

            customer.aghr.Nombre_Fiscal = fatsRow.CampoString(2)
            customer.aghr.Nombre_Fiscal_Largo = ""
            customer.aghr.Nombre_Comercial = fatsRow.CampoString(39)
            customer.aghr._Alias = fatsRow.CampoString(2)
            customer.aghr.Direccion = fatsRow.CampoString(3)
            customer.aghr.Codigo_Postal = fatsRow.CampoString(5)
            customer.aghr.Poblacion = fatsRow.CampoString(4)
            customer.aghr.Provincia = fatsRow.CampoString(6)
            customer.aghr.Tel_Fijo = fatsRow.CampoString(7)
            customer.aghr.Tel_Movil = fatsRow.CampoString(8)
            customer.aghr.CodigoPaisResidencia_Cliente = 0
            customer.aghr.TipoDocumento_Cliente = 1
            customer.aghr.Nif = fatsRow.CampoString(9)
            customer.aghr.E_Mail = fatsRow.CampoString(35)
            customer.aghr.Observaciones = fatsRow.CampoString(11)

            customer.aghr.Descuento = fatsRow.CampoDecimal(10)
            customer.aghr.Cliente_Habitual = fatsRow.CampoLogico(20)
            customer.aghr.Tipo_Precio = fatsRow.CampoDecimal(22, 1)
            customer.aghr.Forma_Pago = fatsRow.CampoDecimal(23, 1)
            customer.aghr.Recargo_Equiv = fatsRow.CampoLogico(24)
            customer.aghr.Dia_Pago1 = fatsRow.CampoDecimal(25)
            customer.aghr.Dia_Pago2 = fatsRow.CampoDecimal(26)

            ' The account is built by concatenating fields 33, 32 and 27 in that order. For
            ' example, "A" & "B" & "C" gives "ABC".
            customer.aghr.Cuenta_Corriente = fatsRow.CampoString(33) & fatsRow.CampoString(32) & fatsRow.CampoString(27)
            ' The source flag is inverted. True in field 34 means priced delivery notes, so
            ' Albaranes_No_Valorados becomes False.
            customer.aghr.Albaranes_No_Valorados = Not fatsRow.CampoLogico(34)

            customer.aghr.SEPA_BIC = ""
            customer.aghr.SEPA_Codigo_Mandato = ""
            customer.aghr.SEPA_Codigo_Pais = ""
            customer.aghr.SEPA_Comunicar_Ref_Mandato = False
            customer.aghr.SEPA_Cta_Corriente_Anterior = ""
            customer.aghr.SEPA_Estado_Recibos = 0
            customer.aghr.SEPA_Fecha_Mandato = zSQL.FechaMinima()
            customer.aghr.SEPA_IBAM_Anterior = ""
            customer.aghr.SEPA_Notificar_cambio_Banco = False
            customer.aghr.SEPA_Notificar_Cambio_Cuenta = False

            customer.aghr.Aplicar_Tarifa_En_Venta = fatsRow.CampoLogico(65)

            customer.aghr.Credito = False
            customer.aghr.Facturar_Desde_Tpv_Que_Hacer = 1
            customer.aghr.Terminal_Facturar = 1
            customer.aghr.Pedir_Cobro_Facturar_Tpv = False

            customer.aghr.Fecha_Alta = zSQL.FechaMinima()
            customer.aghr.Direccion2 = ""
            customer.aghr.Telefono2 = ""
            customer.aghr.Fax = ""
            customer.aghr.Web = ""
            customer.aghr.Direccion1_Envio = ""
            customer.aghr.Direccion2_Envio = ""
            customer.aghr.Codigo_Postal_Envio = ""
            customer.aghr.Poblacion_Envio = ""
            customer.aghr.Provincia_Envio = ""
            customer.aghr.Telefono1_Envio = ""
            customer.aghr.Telefono2_Envio = ""
            customer.aghr.Fax_Envio = ""
            customer.aghr.EMail_Envio = ""
            customer.aghr.Forma_Envio = ""
            customer.aghr.Codigo_Agencia_Transporte = 0
            customer.aghr.Retencion = False
            customer.aghr.Porcen_Retencion = 0
            customer.aghr.Num_Copias_Fra = 0
            customer.aghr.Total_Credito_Disponible = 0
            customer.aghr.Bloquear_Si_Credito_Superado = False
            customer.aghr.Inicio_Cta_IBAN = ""
            customer.aghr.Nombre_Banco = ""
            customer.aghr.Direccion_Banco = ""
            customer.aghr.Poblacion_Banco = ""
            customer.aghr.Telefono_Banco = ""
            customer.aghr.EMail_Banco = ""
            customer.aghr.Representante = fatsRow.CampoCodigo(29)
            customer.aghr.Porcen_Comision = 0
            customer.aghr.Zona = fatsRow.CampoCodigo(15)
            customer.aghr.Bloquear_Ventas = False
            customer.aghr.Motivo_Bloqueo = ""
            customer.aghr.Fecha_Inicio_Bloqueo = zSQL.FechaMinima()
            customer.aghr.Fecha_Final_Bloqueo = zSQL.FechaMinima()
            customer.aghr.Una_Fra_Por_Albaran = False
            customer.aghr.Minimo_A_Facturar = 0
            customer.aghr.Fecha_Inicio_Vacaciones1 = zSQL.FechaMinima()
            customer.aghr.Fecha_Inicio_Vacaciones2 = zSQL.FechaMinima()
            customer.aghr.Fecha_Inicio_Vacaciones3 = zSQL.FechaMinima()
            customer.aghr.Fecha_Inicio_Vacaciones4 = zSQL.FechaMinima()
            customer.aghr.Fecha_Final_Vacaciones1 = zSQL.FechaMinima()
            customer.aghr.Fecha_Final_Vacaciones2 = zSQL.FechaMinima()
            customer.aghr.Fecha_Final_Vacaciones3 = zSQL.FechaMinima()
            customer.aghr.Fecha_Final_Vacaciones4 = zSQL.FechaMinima()
            customer.aghr.Fecha_Vto_Vacaciones1 = zSQL.FechaMinima()
            customer.aghr.Fecha_Vto_Vacaciones2 = zSQL.FechaMinima()
            customer.aghr.Fecha_Vto_Vacaciones3 = zSQL.FechaMinima()
            customer.aghr.Fecha_Vto_Vacaciones4 = zSQL.FechaMinima()
            customer.aghr.Dias_Vto_Vacaciones1 = 0
            customer.aghr.Dias_Vto_Vacaciones2 = 0
            customer.aghr.Dias_Vto_Vacaciones3 = 0
            customer.aghr.Dias_Vto_Vacaciones4 = 0
            customer.aghr.En_Vacaciones_No_Pedidos = False
            customer.aghr.En_Vacaciones_No_Albaranes = False
            customer.aghr.En_Vacaciones_No_Facturas = False
            customer.aghr.Responsable_Trazabilidad = ""
            customer.aghr.Direccion_Trazabilidad = ""
            customer.aghr.Codigo_Postal_Trazabilidad = ""
            customer.aghr.Poblacion_Trazabilidad = ""
            customer.aghr.Telefono1_Trazabilidad = ""
            customer.aghr.Telefono2_Trazabilidad = ""
            customer.aghr.EMail_Trazabilidad = ""
            customer.aghr.Codigo_Iva = fatsRow.CampoCodigo(28)
            customer.aghr.Pais = ""
            customer.aghr.NoEnviar_Documentacion_Email = False
            customer.aghr.Enviar_Email_Publicidad = False
            customer.aghr.Persona_QueEfectua_BloqueoVentas = ""
            customer.aghr.Porcen_Retencion_Comercial = 0
            customer.aghr.UnaFra_Por_Delegacion = False
            customer.aghr.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = False
            ' This uses the same condition as the generic type creation above, so the two branches
            ' must stay in step.
            If AppConfiguration.aboe() Then
                customer.aghr.Tipo_Cliente = fatsRow.CampoCodigo(53)
            Else
                customer.aghr.Tipo_Cliente = clientTypeCode
            End If
            customer.aghr.RiesgoEnEmpresaDeCredito = 0
            customer.aghr.Tpv_QueTarifaAplicar = fatsRow.CampoDecimal(22, 1)
            customer.aghr.Aplicar_Ofertas_En_TPV = False
            customer.aghr.Cliente_Modificado = True
            customer.aghr.Serie_Venta_Tpv = ""
            customer.aghr.Serie_Venta_Tpv2 = ""
            customer.aghr.Serie_Venta_Tpv3 = ""
            customer.aghr.Opcion_Documentos_Tpv = 3
            customer.aghr.Tipo_Remesa = remittanceTypeCode
            customer.aghr.Tarifa_Cliente = fatsRow.CampoDecimal(22, 1)
            ' This reads Codigo as it stands after Nuevo on this record, so the line must stay
            ' after the Nuevo call.
            customer.aghr.ClienteDePago_EnTicketsPendientes = customer.aghr.Codigo
            customer.aghr.Fecha_Nacimiento = fatsRow.CampoFecha(50)

            ' Only an exact "H" maps to 1. Any other value, including an empty one, maps to 2.
            If fatsRow.CampoString(51) = "H" Then
                customer.aghr.Hombre_Mujer = 1
            Else
                customer.aghr.Hombre_Mujer = 2
            End If

            customer.aghr.Recordatorio_Fecha1 = fatsRow.CampoFecha(54)
            customer.aghr.Recordatorio_Fecha2 = fatsRow.CampoFecha(56)
            customer.aghr.Recordatorio_Fecha3 = fatsRow.CampoFecha(58)

            customer.aghr.Recordatorio_Descripcion1 = fatsRow.CampoString(55)
            customer.aghr.Recordatorio_Descripcion2 = fatsRow.CampoString(57)
            customer.aghr.Recordatorio_Descripcion3 = fatsRow.CampoString(59)

            customer.aghr.Recordatorio_Dia1 = 0
            customer.aghr.Recordatorio_Dia2 = 0
            customer.aghr.Recordatorio_Dia3 = 0
            customer.aghr.Recordatorio_DescDia1 = ""
            customer.aghr.Recordatorio_DescDia2 = ""
            customer.aghr.Recordatorio_DescDia3 = ""
            customer.aghr.Recordatorio_DiaMes1 = 0
            customer.aghr.Recordatorio_DiaMes2 = 0
            customer.aghr.Recordatorio_DiaMes3 = 0
            customer.aghr.Recordatorio_DiaMes4 = 0
            customer.aghr.Recordatorio_DiaMes5 = 0
            customer.aghr.Recordatorio_DiaMes6 = 0
            customer.aghr.Recordatorio_DescDiaMes1 = ""
            customer.aghr.Recordatorio_DescDiaMes2 = ""
            customer.aghr.Recordatorio_DescDiaMes3 = ""

            customer.aghr.Ficha_Entrada1 = fatsRow.CampoCodigo(60)
            customer.aghr.Ficha_Entrada2 = fatsRow.CampoCodigo(61)
            customer.aghr.Ficha_Entrada3 = fatsRow.CampoCodigo(62)
            customer.aghr.Ficha_Entrada4 = fatsRow.CampoCodigo(63)
            customer.aghr.Ficha_Entrada5 = fatsRow.CampoCodigo(64)

            customer.aghr.AvisosEnAlbaranes = ""
            customer.aghr.Cuenta_PGC = ""
            customer.aghr.Emitir_Fra_Por_Empleado = False
            customer.aghr.Deshabilitar_Sin_Empleado = False
            customer.aghr.Imp_Pendiente_Cobrar = 0
            customer.aghr.Imp_Pendiente_Facturar = 0
            customer.aghr.Importe_Cobrado_Albaranes = 0
            customer.aghr.Total_Credito_Pendiente = 0
            customer.aghr.Imp_Max_Credito = 0
            customer.aghr.Avisar_Credito_Superado = 0
            customer.aghr.No_Pend_Si_Credito_Superado = 0
            customer.aghr.Puntos_Fusion = 0
            customer.aghr.Fecha_Fusion = zSQL.FechaMinima()
            customer.aghr.Codigo_Calle_SDO = 0
            customer.aghr.Numero_SDO = ""
            customer.aghr.Codigo_Calle_Envio_SDO = 0
            customer.aghr.Direccion_Envio_SDO = ""
            customer.aghr.Numero_Envio_SDO = ""
            customer.aghr.Codigo_Postal_Envio_SDO = ""
            customer.aghr.Poblacion_Envio_SDO = ""
            customer.aghr.Tel_Fijo_Envio_SDO = ""
            customer.aghr.Tel_Movil_Envio_SDO = ""
            customer.aghr.Nota_Ultimo_Pedido1_SDO = ""
            customer.aghr.Nota_Ultimo_Pedido2_SDO = ""
            customer.aghr.Nota_Ultimo_Pedido3_SDO = ""
            customer.aghr.Nota_Ultimo_Pedido4_SDO = ""
            customer.aghr.Entrega_Cliente_SDO = 0
            customer.aghr.Tipo_Ultimo_Consumo_SDO = 0
            customer.aghr.Numero_Ultimo_Consumo_SDO = 0
            customer.aghr.Terminal_Ultimo_Consumo_SDO = 0
            customer.aghr.Serie_Ultimo_Consumo_SDO = ""
            customer.aghr.Fecha_Ultimo_Consumo_SDO = zSQL.FechaMinima()
            customer.aghr.Importe_Ultimo_Consumo_SDO = 0
            customer.aghr.Total_Ventas_Mes_SDO = 0
            customer.aghr.Numero_Ventas_Mes_SDO = 0
            customer.aghr.Mes_Ventas_SDO = 0
            customer.aghr.Total_ventas_Anyo_SDO = 0
            customer.aghr.Numero_Ventas_Anyo_SDO = 0
            customer.aghr.Anyo_Ventas_SDO = 0
            customer.aghr.Total_Ventas_SDO = 0
            customer.aghr.Numero_Ventas_SDO = 0
            customer.aghr.Fecha_CaducidadTarjeta = zSQL.FechaMinima()
            customer.aghr.BloquearCargaTarjetaPrepago_EnVending = 0
            customer.aghr.SubTarjeta_Activa = 0
            customer.aghr.Cliente_Inactivo = False
            customer.aghr.Motivo_Cliente_Inactivo = ""
            customer.aghr.Codigo_Pulsera = ""
            customer.aghr.Numero_Identificacion_Local_TarjetasPrepago = ""
            customer.aghr.CodigoAlternativoCliente = ""
            customer.aghr.CodigoPaisResidencia_Cliente = 0

            ' Retries the save until it succeeds. Each failed pass swaps rejected references for
            ' fallback codes and logs the original value. A Nif error or an unhandled column skips
            ' this record and moves on to the next one.
            While Not customer.Grabar(False, True, True, True)
                Dim dataErrors As DataColumn() = customer.aghr.GetColumnsInError

                ' A failure with no column in error cannot be repaired here. It aborts the whole
                ' import, and customers saved before this record stay saved.
                If dataErrors.Length <= 0 Then
                    ImportCustomers = customer.CadenaExcepcion
                    Exit Function
                End If

                For Each dataError As DataColumn In dataErrors
                    Select Case dataError.ColumnName
                        Case "Forma_Pago"
                            ' The log reports the original code from field 23, not the substituted
                            ' 99.
                            customer.aghr.Forma_Pago = 99
                            WriteLog("F. Pago " & fatsRow.CampoDecimal(23, 1) & " inexistente. Se asignará F. Pago 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Terminal_Facturar"
                            ' Terminal_Facturar is always set to 1 above. The code from field 85
                            ' appears only in this log text.
                            customer.aghr.Terminal_Facturar = 0
                            WriteLog("Terminal " & fatsRow.CampoCodigo(85) & " inexistente. Se asignará Terminal 0 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Representante"
                            customer.aghr.Representante = 99
                            WriteLog("Representante " & fatsRow.CampoCodigo(29) & " inexistente. Se asignará representante 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Zona"
                            customer.aghr.Zona = 99
                            WriteLog("Zona " & fatsRow.CampoCodigo(15) & " inexistente. Se asignará Zona 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Codigo_Iva"
                            customer.aghr.Codigo_Iva = 99
                            WriteLog("Iva " & fatsRow.CampoCodigo(28) & " inexistente. Se asignará Iva 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Tipo_Cliente"
                            customer.aghr.Tipo_Cliente = 99
                            WriteLog("Tipo Cliente Pel. " & fatsRow.CampoCodigo(53) & " inexistente. Se asignará Tipo Cliente 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Nif"
                            ' The same message is written at both log levels 2 and 1.
                            WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 2)
                            WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 1)
                            ' Exit While also leaves the For Each over the errors, so no later
                            ' column is processed and the record is not saved.
                            Exit While
                        ' Invalid Ficha_Entrada references are cleared to 0 without a log entry.
                        Case "Ficha_Entrada1"
                            customer.aghr.Ficha_Entrada1 = 0
                        Case "Ficha_Entrada2"
                            customer.aghr.Ficha_Entrada2 = 0
                        Case "Ficha_Entrada3"
                            customer.aghr.Ficha_Entrada3 = 0
                        Case "Ficha_Entrada4"
                            customer.aghr.Ficha_Entrada4 = 0
                        Case "Ficha_Entrada5"
                            customer.aghr.Ficha_Entrada5 = 0
                        ' Any column without its own case here drops the record, just as an
                        ' invalid Nif does.
                        Case Else
                            WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 2)
                            WriteLog("Terminal " & fatsRow.CampoCodigo(85) & " inexistente. Se asignará Terminal 0 al cliente " & fatsRow.CampoCodigo(1), 1)
                            Exit While
                    End Select
                Next
            End While


        Next

        ' Skipped records do not change the result. The caller sees success, and the skips appear
        ' only in the log.
        ImportCustomers = ""

    End Function
End Class
