' Imports customer records from the FATS Clientes table and saves one customer for each source
' row. Before the loop it creates a generic remittance type and, only when AppConfiguration.aboe()
' is false, a generic client type. Each code is 1, or 0 if that save failed, and it is stamped on
' every imported customer. Each source row is bound to a reused DatarowFATS, its fields are copied
' by position into a reused CustomerMaintenance, every other column gets a fixed default, and the
' customer is saved. Rejected columns get one fallback value before a retry, and customers that
' still fail are logged and skipped.
Option Strict Off
Option Explicit On

Imports CapaUtil

Partial Public Class ArticleImporter
    ''' <summary>
    ''' Receives progress text. Every call goes through ?.Invoke, so leaving it Nothing turns
    ''' progress reporting off without errors.
    ''' </summary>
    Private _progressHandler As ProgressHandler

    ''' <summary>
    ''' Returns "" once the loop ends, even if some customers were skipped and only logged. It
    ''' returns a message when the source table cannot be loaded, or when a save fails without
    ''' flagging any column; in that case the rows after the failing one are not imported.
    ''' </summary>
    Public Function ImportCustomers(ByVal flag As Boolean) As String
        Dim table As DataTable = New DataTable
        Dim row As DataRow
        Dim fatsRow As New DatarowFATS
        ' These helper objects are created once and reused for every source row. Each customer
        ' starts with a Nuevo call before its fields are overwritten.
        Dim customer As New CustomerMaintenance(Nothing, False, False, False, False)
        Dim clientTypeEditor As New ClientTypeEditor
        Dim remittanceType As New InvoiceRecord2

        ' clientTypeCode stays 0 when aboe() is true, but it is not read in that configuration,
        ' because Tipo_Cliente then comes from source field 53.
        Dim clientTypeCode As Integer
        Dim remittanceTypeCode As Integer

        _progressHandler?.Invoke("Importando Tablas de Clientes...")

        'Obtener Tipo Cliente 1
        If Not AppConfiguration.aboe() Then
            clientTypeCode = 1

            clientTypeEditor.Nuevo(1)
            clientTypeEditor.CurrentRow.Descripcion = "Tipo Genérico"

            ' If the save fails, the code drops to 0, and that 0 is what every customer receives
            ' as Tipo_Cliente.
            If Not clientTypeEditor.Grabar(False, True, True, True) Then
                clientTypeCode = 0
            End If

        End If

        ' The remittance type follows the same pattern but is created in both configurations. Its
        ' code goes into Tipo_Remesa of every customer.
        remittanceTypeCode = 1
        remittanceType.Nuevo(1)
        remittanceType.CurrentRow.Descripcion = "Remesa Genérica"
        If Not remittanceType.Grabar(False, True, True, True) Then
            remittanceTypeCode = 0
        End If

        'Clientes
        table = LoadFatsTable(ArchivoFats.Clientes, OrderByFats.CodigoCliente, 65)

        ' A Nothing table aborts before any customer is touched. The generic types saved above are
        ' kept.
        If table Is Nothing Then
            ImportCustomers = "Error cargando información FATS de Clientes"
            Exit Function
        End If

        WriteLog("--- CLIENTES ---", 1)
        ' Select with no filter returns all rows. They were requested ordered by customer code, so
        ' customers are saved in that order.
        For Each row In table.Select
            ' Binds the current row. Every later Campo* call reads from it until the next
            ' iteration rebinds.
            fatsRow.Enlazar(row)
            _progressHandler?.Invoke("Importando Cliente " & fatsRow.CampoCodigo(1) & "...")

            ' Source field 1 is the customer code. It is also repeated in every progress and log
            ' message for this row.
            customer.Nuevo(fatsRow.CampoCodigo(1))

            customer.CustomerRow.Nombre_Fiscal = fatsRow.CampoString(2)
            customer.CustomerRow.Nombre_Fiscal_Largo = ""
            customer.CustomerRow.Nombre_Comercial = fatsRow.CampoString(39)
            customer.CustomerRow._Alias = fatsRow.CampoString(2)
            customer.CustomerRow.Direccion = fatsRow.CampoString(3)
            customer.CustomerRow.Codigo_Postal = fatsRow.CampoString(5)
            customer.CustomerRow.Poblacion = fatsRow.CampoString(4)
            customer.CustomerRow.Provincia = fatsRow.CampoString(6)
            customer.CustomerRow.Tel_Fijo = fatsRow.CampoString(7)
            customer.CustomerRow.Tel_Movil = fatsRow.CampoString(8)
            customer.CustomerRow.CodigoPaisResidencia_Cliente = 0
            customer.CustomerRow.TipoDocumento_Cliente = 1
            customer.CustomerRow.Nif = fatsRow.CampoString(9)
            customer.CustomerRow.E_Mail = fatsRow.CampoString(35)
            customer.CustomerRow.Observaciones = fatsRow.CampoString(11)

            customer.CustomerRow.Descuento = fatsRow.CampoDecimal(10)
            customer.CustomerRow.Cliente_Habitual = fatsRow.CampoLogico(20)
            ' Field 22, read with the same second argument, also feeds Tpv_QueTarifaAplicar and
            ' Tarifa_Cliente below, so all three hold the same value after import.
            customer.CustomerRow.Tipo_Precio = fatsRow.CampoDecimal(22, 1)
            ' A payment method missing in the target makes the save reject Forma_Pago; the retry
            ' loop then substitutes 99.
            customer.CustomerRow.Forma_Pago = fatsRow.CampoDecimal(23, 1)
            customer.CustomerRow.Recargo_Equiv = fatsRow.CampoLogico(24)
            customer.CustomerRow.Dia_Pago1 = fatsRow.CampoDecimal(25)
            customer.CustomerRow.Dia_Pago2 = fatsRow.CampoDecimal(26)

            ' Concatenates fields 33, 32 and 27 in that order with no separator. For example,
            ' "AA", "BB" and "CC" give "AABBCC".
            customer.CustomerRow.Cuenta_Corriente = fatsRow.CampoString(33) & fatsRow.CampoString(32) & fatsRow.CampoString(27)
            ' The source flag is inverted: a true field 34 stores false here.
            customer.CustomerRow.Albaranes_No_Valorados = Not fatsRow.CampoLogico(34)

            customer.CustomerRow.SEPA_BIC = ""
            customer.CustomerRow.SEPA_Codigo_Mandato = ""
            customer.CustomerRow.SEPA_Codigo_Pais = ""
            customer.CustomerRow.SEPA_Comunicar_Ref_Mandato = False
            customer.CustomerRow.SEPA_Cta_Corriente_Anterior = ""
            customer.CustomerRow.SEPA_Estado_Recibos = 0
            ' Date columns without source data get zSQL.FechaMinima() rather than being left
            ' unset.
            customer.CustomerRow.SEPA_Fecha_Mandato = zSQL.FechaMinima()
            customer.CustomerRow.SEPA_IBAM_Anterior = ""
            customer.CustomerRow.SEPA_Notificar_cambio_Banco = False
            customer.CustomerRow.SEPA_Notificar_Cambio_Cuenta = False

            ' Source field 65 supplies the apply-tariff-on-sale flag.
            customer.CustomerRow.Aplicar_Tarifa_En_Venta = fatsRow.CampoLogico(65)

            customer.CustomerRow.Credito = False
            customer.CustomerRow.Facturar_Desde_Tpv_Que_Hacer = 1
            ' Starts at 1. If the save rejects it, the retry loop sets it to 0.
            customer.CustomerRow.Terminal_Facturar = 1
            customer.CustomerRow.Pedir_Cobro_Facturar_Tpv = False

            customer.CustomerRow.Fecha_Alta = zSQL.FechaMinima()
            customer.CustomerRow.Direccion2 = ""
            customer.CustomerRow.Telefono2 = ""
            customer.CustomerRow.Fax = ""
            customer.CustomerRow.Web = ""
            customer.CustomerRow.Direccion1_Envio = ""
            customer.CustomerRow.Direccion2_Envio = ""
            customer.CustomerRow.Codigo_Postal_Envio = ""
            customer.CustomerRow.Poblacion_Envio = ""
            customer.CustomerRow.Provincia_Envio = ""
            customer.CustomerRow.Telefono1_Envio = ""
            customer.CustomerRow.Telefono2_Envio = ""
            customer.CustomerRow.Fax_Envio = ""
            customer.CustomerRow.EMail_Envio = ""
            customer.CustomerRow.Forma_Envio = ""
            customer.CustomerRow.Codigo_Agencia_Transporte = 0
            customer.CustomerRow.Retencion = False
            customer.CustomerRow.Porcen_Retencion = 0
            customer.CustomerRow.Num_Copias_Fra = 0
            customer.CustomerRow.Total_Credito_Disponible = 0
            customer.CustomerRow.Bloquear_Si_Credito_Superado = False
            customer.CustomerRow.Inicio_Cta_IBAN = ""
            customer.CustomerRow.Nombre_Banco = ""
            customer.CustomerRow.Direccion_Banco = ""
            customer.CustomerRow.Poblacion_Banco = ""
            customer.CustomerRow.Telefono_Banco = ""
            customer.CustomerRow.EMail_Banco = ""
            ' Representante, Zona and Codigo_Iva are copied as source codes. If the save rejects
            ' any of them, the retry loop replaces it with 99.
            customer.CustomerRow.Representante = fatsRow.CampoCodigo(29)
            customer.CustomerRow.Porcen_Comision = 0
            customer.CustomerRow.Zona = fatsRow.CampoCodigo(15)
            customer.CustomerRow.Bloquear_Ventas = False
            customer.CustomerRow.Motivo_Bloqueo = ""
            customer.CustomerRow.Fecha_Inicio_Bloqueo = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Final_Bloqueo = zSQL.FechaMinima()
            customer.CustomerRow.Una_Fra_Por_Albaran = False
            customer.CustomerRow.Minimo_A_Facturar = 0
            customer.CustomerRow.Fecha_Inicio_Vacaciones1 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Inicio_Vacaciones2 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Inicio_Vacaciones3 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Inicio_Vacaciones4 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Final_Vacaciones1 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Final_Vacaciones2 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Final_Vacaciones3 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Final_Vacaciones4 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Vto_Vacaciones1 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Vto_Vacaciones2 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Vto_Vacaciones3 = zSQL.FechaMinima()
            customer.CustomerRow.Fecha_Vto_Vacaciones4 = zSQL.FechaMinima()
            customer.CustomerRow.Dias_Vto_Vacaciones1 = 0
            customer.CustomerRow.Dias_Vto_Vacaciones2 = 0
            customer.CustomerRow.Dias_Vto_Vacaciones3 = 0
            customer.CustomerRow.Dias_Vto_Vacaciones4 = 0
            customer.CustomerRow.En_Vacaciones_No_Pedidos = False
            customer.CustomerRow.En_Vacaciones_No_Albaranes = False
            customer.CustomerRow.En_Vacaciones_No_Facturas = False
            customer.CustomerRow.Responsable_Trazabilidad = ""
            customer.CustomerRow.Direccion_Trazabilidad = ""
            customer.CustomerRow.Codigo_Postal_Trazabilidad = ""
            customer.CustomerRow.Poblacion_Trazabilidad = ""
            customer.CustomerRow.Telefono1_Trazabilidad = ""
            customer.CustomerRow.Telefono2_Trazabilidad = ""
            customer.CustomerRow.EMail_Trazabilidad = ""
            customer.CustomerRow.Codigo_Iva = fatsRow.CampoCodigo(28)
            customer.CustomerRow.Pais = ""
            customer.CustomerRow.NoEnviar_Documentacion_Email = False
            customer.CustomerRow.Enviar_Email_Publicidad = False
            customer.CustomerRow.Persona_QueEfectua_BloqueoVentas = ""
            customer.CustomerRow.Porcen_Retencion_Comercial = 0
            customer.CustomerRow.UnaFra_Por_Delegacion = False
            customer.CustomerRow.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = False
            ' This branch mirrors the one before the loop. It uses source field 53 when aboe() is
            ' true, and otherwise uses the generic code (1 or 0).
            If AppConfiguration.aboe() Then
                customer.CustomerRow.Tipo_Cliente = fatsRow.CampoCodigo(53)
            Else
                customer.CustomerRow.Tipo_Cliente = clientTypeCode
            End If
            customer.CustomerRow.RiesgoEnEmpresaDeCredito = 0
            customer.CustomerRow.Tpv_QueTarifaAplicar = fatsRow.CampoDecimal(22, 1)
            customer.CustomerRow.Aplicar_Ofertas_En_TPV = False
            customer.CustomerRow.Cliente_Modificado = True
            customer.CustomerRow.Serie_Venta_Tpv = ""
            customer.CustomerRow.Serie_Venta_Tpv2 = ""
            customer.CustomerRow.Serie_Venta_Tpv3 = ""
            customer.CustomerRow.Opcion_Documentos_Tpv = 3
            customer.CustomerRow.Tipo_Remesa = remittanceTypeCode
            customer.CustomerRow.Tarifa_Cliente = fatsRow.CampoDecimal(22, 1)
            ' Copies whatever Codigo the row holds after Nuevo, so the paying customer for pending
            ' tickets is the customer itself.
            customer.CustomerRow.ClienteDePago_EnTicketsPendientes = customer.CustomerRow.Codigo
            ' Birth date and the reminder dates below are read with CampoFecha, so their
            ' empty-value handling is left to that method.
            customer.CustomerRow.Fecha_Nacimiento = fatsRow.CampoFecha(50)

            ' Only an exact "H" gives 1. Any other value, including empty text or a lowercase "h",
            ' gives 2.
            If fatsRow.CampoString(51) = "H" Then
                customer.CustomerRow.Hombre_Mujer = 1
            Else
                customer.CustomerRow.Hombre_Mujer = 2
            End If

            ' Reminder dates and descriptions come from interleaved source fields: date 54 with
            ' text 55, 56 with 57, and 58 with 59.
            customer.CustomerRow.Recordatorio_Fecha1 = fatsRow.CampoFecha(54)
            customer.CustomerRow.Recordatorio_Fecha2 = fatsRow.CampoFecha(56)
            customer.CustomerRow.Recordatorio_Fecha3 = fatsRow.CampoFecha(58)

            customer.CustomerRow.Recordatorio_Descripcion1 = fatsRow.CampoString(55)
            customer.CustomerRow.Recordatorio_Descripcion2 = fatsRow.CampoString(57)
            customer.CustomerRow.Recordatorio_Descripcion3 = fatsRow.CampoString(59)

            customer.CustomerRow.Recordatorio_Dia1 = 0
            customer.CustomerRow.Recordatorio_Dia2 = 0
            customer.CustomerRow.Recordatorio_Dia3 = 0
            customer.CustomerRow.Recordatorio_DescDia1 = ""
            customer.CustomerRow.Recordatorio_DescDia2 = ""
            customer.CustomerRow.Recordatorio_DescDia3 = ""
            customer.CustomerRow.Recordatorio_DiaMes1 = 0
            customer.CustomerRow.Recordatorio_DiaMes2 = 0
            customer.CustomerRow.Recordatorio_DiaMes3 = 0
            customer.CustomerRow.Recordatorio_DiaMes4 = 0
            customer.CustomerRow.Recordatorio_DiaMes5 = 0
            customer.CustomerRow.Recordatorio_DiaMes6 = 0
            customer.CustomerRow.Recordatorio_DescDiaMes1 = ""
            customer.CustomerRow.Recordatorio_DescDiaMes2 = ""
            customer.CustomerRow.Recordatorio_DescDiaMes3 = ""

            ' Fields 60 to 64. Any of these the save rejects is reset to 0 by the retry loop,
            ' without a log line.
            customer.CustomerRow.Ficha_Entrada1 = fatsRow.CampoCodigo(60)
            customer.CustomerRow.Ficha_Entrada2 = fatsRow.CampoCodigo(61)
            customer.CustomerRow.Ficha_Entrada3 = fatsRow.CampoCodigo(62)
            customer.CustomerRow.Ficha_Entrada4 = fatsRow.CampoCodigo(63)
            customer.CustomerRow.Ficha_Entrada5 = fatsRow.CampoCodigo(64)

            customer.CustomerRow.AvisosEnAlbaranes = ""
            customer.CustomerRow.Cuenta_PGC = ""
            customer.CustomerRow.Emitir_Fra_Por_Empleado = False
            customer.CustomerRow.Deshabilitar_Sin_Empleado = False
            customer.CustomerRow.Imp_Pendiente_Cobrar = 0
            customer.CustomerRow.Imp_Pendiente_Facturar = 0
            customer.CustomerRow.Importe_Cobrado_Albaranes = 0
            customer.CustomerRow.Total_Credito_Pendiente = 0
            customer.CustomerRow.Imp_Max_Credito = 0
            customer.CustomerRow.Avisar_Credito_Superado = 0
            customer.CustomerRow.No_Pend_Si_Credito_Superado = 0
            customer.CustomerRow.Puntos_Fusion = 0
            customer.CustomerRow.Fecha_Fusion = zSQL.FechaMinima()
            customer.CustomerRow.Codigo_Calle_SDO = 0
            customer.CustomerRow.Numero_SDO = ""
            customer.CustomerRow.Codigo_Calle_Envio_SDO = 0
            customer.CustomerRow.Direccion_Envio_SDO = ""
            customer.CustomerRow.Numero_Envio_SDO = ""
            customer.CustomerRow.Codigo_Postal_Envio_SDO = ""
            customer.CustomerRow.Poblacion_Envio_SDO = ""
            customer.CustomerRow.Tel_Fijo_Envio_SDO = ""
            customer.CustomerRow.Tel_Movil_Envio_SDO = ""
            customer.CustomerRow.Nota_Ultimo_Pedido1_SDO = ""
            customer.CustomerRow.Nota_Ultimo_Pedido2_SDO = ""
            customer.CustomerRow.Nota_Ultimo_Pedido3_SDO = ""
            customer.CustomerRow.Nota_Ultimo_Pedido4_SDO = ""
            customer.CustomerRow.Entrega_Cliente_SDO = 0
            customer.CustomerRow.Tipo_Ultimo_Consumo_SDO = 0
            customer.CustomerRow.Numero_Ultimo_Consumo_SDO = 0
            customer.CustomerRow.Terminal_Ultimo_Consumo_SDO = 0
            customer.CustomerRow.Serie_Ultimo_Consumo_SDO = ""
            customer.CustomerRow.Fecha_Ultimo_Consumo_SDO = zSQL.FechaMinima()
            customer.CustomerRow.Importe_Ultimo_Consumo_SDO = 0
            customer.CustomerRow.Total_Ventas_Mes_SDO = 0
            customer.CustomerRow.Numero_Ventas_Mes_SDO = 0
            customer.CustomerRow.Mes_Ventas_SDO = 0
            customer.CustomerRow.Total_ventas_Anyo_SDO = 0
            customer.CustomerRow.Numero_Ventas_Anyo_SDO = 0
            customer.CustomerRow.Anyo_Ventas_SDO = 0
            customer.CustomerRow.Total_Ventas_SDO = 0
            customer.CustomerRow.Numero_Ventas_SDO = 0
            customer.CustomerRow.Fecha_CaducidadTarjeta = zSQL.FechaMinima()
            customer.CustomerRow.BloquearCargaTarjetaPrepago_EnVending = 0
            customer.CustomerRow.SubTarjeta_Activa = 0
            customer.CustomerRow.Cliente_Inactivo = False
            customer.CustomerRow.Motivo_Cliente_Inactivo = ""
            customer.CustomerRow.Codigo_Pulsera = ""
            customer.CustomerRow.Numero_Identificacion_Local_TarjetasPrepago = ""
            customer.CustomerRow.CodigoAlternativoCliente = ""
            customer.CustomerRow.CodigoPaisResidencia_Cliente = 0

            ' Declared with New inside the loop body, so the list starts empty for each customer.
            ' It records which columns already received a fallback.
            Dim replacedColumns As New System.Collections.Generic.List(Of String)
            ' Each pass either leaves the loop or records at least one new column name, and a
            ' column can be replaced only once. The retries are therefore bounded by the number of
            ' columns. Exit While abandons this customer and moves on to the next source row.
            While Not customer.Grabar(False, True, True, True)
                Dim dataErrors As DataColumn() = customer.CustomerRow.GetColumnsInError

                ' A failed save that flags no column cannot be repaired here. The whole import
                ' stops and returns the exception text, so later rows are not processed.
                If dataErrors.Length <= 0 Then
                    ImportCustomers = customer.CadenaExcepcion
                    Exit Function
                End If

                ' Worked example: Forma_Pago read from field 23 is 5 and rejected, so it becomes
                ' 99, is logged and the save is retried. If 99 is also rejected, the next pass
                ' finds Forma_Pago in replacedColumns and the customer is skipped.
                For Each dataError As DataColumn In dataErrors
                    ' A column still rejected after its replacement value skips the customer.
                    If replacedColumns.Contains(dataError.ColumnName) Then
                        ' The skip message is written twice, once with 2 and once with 1 as the
                        ' second argument of WriteLog.
                        WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 2)
                        WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 1)
                        Exit While
                    End If
                    ' The name is recorded before the fallback is applied. A second rejection of
                    ' the same column is then caught by the check above instead of being patched
                    ' again.
                    replacedColumns.Add(dataError.ColumnName)
                    Select Case dataError.ColumnName
                        Case "Forma_Pago"
                            ' The fallback payment method is 99. The log line quotes the original
                            ' field 23 value so the substitution can be traced.
                            customer.CustomerRow.Forma_Pago = 99
                            WriteLog("F. Pago " & fatsRow.CampoDecimal(23, 1) & " inexistente. Se asignará F. Pago 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Terminal_Facturar"
                            ' The fallback terminal is 0, unlike the other fallbacks, which use
                            ' 99.
                            customer.CustomerRow.Terminal_Facturar = 0
                            WriteLog("Terminal " & fatsRow.CampoCodigo(85) & " inexistente. Se asignará Terminal 0 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Representante"
                            customer.CustomerRow.Representante = 99
                            WriteLog("Representante " & fatsRow.CampoCodigo(29) & " inexistente. Se asignará representante 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Zona"
                            customer.CustomerRow.Zona = 99
                            WriteLog("Zona " & fatsRow.CampoCodigo(15) & " inexistente. Se asignará Zona 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Codigo_Iva"
                            customer.CustomerRow.Codigo_Iva = 99
                            WriteLog("Iva " & fatsRow.CampoCodigo(28) & " inexistente. Se asignará Iva 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        Case "Tipo_Cliente"
                            ' Only reachable when Tipo_Cliente was rejected. That can happen with
                            ' a field 53 code, or with the generic code when its save failed and
                            ' left 0.
                            customer.CustomerRow.Tipo_Cliente = 99
                            WriteLog("Tipo Cliente Pel. " & fatsRow.CampoCodigo(53) & " inexistente. Se asignará Tipo Cliente 99 al cliente " & fatsRow.CampoCodigo(1), 1)
                        ' A rejected Nif has no fallback value, so the customer is logged and
                        ' skipped.
                        Case "Nif"
                            WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 2)
                            WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 1)
                            Exit While
                        ' Rejected entry-form codes are cleared to 0 and the save is retried.
                        Case "Ficha_Entrada1"
                            customer.CustomerRow.Ficha_Entrada1 = 0
                        Case "Ficha_Entrada2"
                            customer.CustomerRow.Ficha_Entrada2 = 0
                        Case "Ficha_Entrada3"
                            customer.CustomerRow.Ficha_Entrada3 = 0
                        Case "Ficha_Entrada4"
                            customer.CustomerRow.Ficha_Entrada4 = 0
                        Case "Ficha_Entrada5"
                            customer.CustomerRow.Ficha_Entrada5 = 0
                        ' Any column not listed above has no fallback, so the customer is logged
                        ' and skipped.
                        Case Else
                            WriteLog("Cliente " & fatsRow.CampoCodigo(1) & " no generado." & customer.CadenaExcepcion, 2)
                            WriteLog("Terminal " & fatsRow.CampoCodigo(85) & " inexistente. Se asignará Terminal 0 al cliente " & fatsRow.CampoCodigo(1), 1)
                            Exit While
                    End Select
                Next
            End While


        Next

        ' Reached after every row has been saved or skipped. A skipped customer does not change
        ' this result.
        ImportCustomers = ""

    End Function
End Class
