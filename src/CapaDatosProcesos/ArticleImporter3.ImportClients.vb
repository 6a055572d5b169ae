' Imports client records from a loaded source table into the customer master, one new customer per
' source row, through a reused CustomerMaintenance instance. Before the loop it saves a client
' type (only without TPV) and a remittance type, both with code 1; whether each save succeeds
' decides the default type codes given to every imported customer. Each customer is then saved in
' a loop that swaps in fallback values for rejected columns. With TPV, a second pass over the same
' rows links each customer to a paying customer, and documented histories are saved last.
Imports CapaUtil

Partial Public Class ArticleImporter3


    Public Function ImportClients(ByVal flag As Boolean) As String
        ' Becomes 1 only when the client type with code 1 saves, otherwise 0. With TPV it stays 0
        ' and is not read, because Tipo_Cliente then comes from column 53.
        Dim ClienteInsertaAuto As Integer
        ' Set to 1 or 0 by the remittance-type save below, then copied into Tipo_Remesa of every
        ' customer.
        Dim ClienteRemesaInsertaAuto As Integer


        Dim cr As New DataTable
        Dim [or] As DataRow
        ' Binds to one source row at a time through Enlazar, then reads that row's typed fields by
        ' numeric column index.
        Dim d As New DatarowFATS

        ' One instance serves every row: Nuevo starts each customer, and the TPV pass reuses it
        ' through Leer.
        Dim kt As New CustomerMaintenance(False, False, False, False, False)

        Dim mc_fp As New ClientTypeEditor
        Dim mc_tr As New InvoiceRecord2


#Region " Ficheros de traspaso "

        If _progressCallback IsNot Nothing Then _progressCallback.Invoke(Traducs.Traducs.Traduc(11935))

#End Region


#Region " Algunas tablas maestras que pueden ser necesarias "

        ' The client type is created only when there is no TPV. With TPV, each customer's type is
        ' read from the source instead.
        If Not AppConfiguration.HasTpv() Then
            ClienteInsertaAuto = 1

            mc_fp.Nuevo(1)
            mc_fp.CurrentRow.Descripcion = Traducs.Traducs.Traduc(11936)
            If Not mc_fp.Grabar(False, True, True, True) Then ClienteInsertaAuto = 0

        End If

        ' The remittance type is created whatever the TPV setting, so Tipo_Remesa always gets 1 or
        ' 0.
        ClienteRemesaInsertaAuto = 1

        mc_tr.Nuevo(1)
        mc_tr.CurrentRow.Descripcion = Traducs.Traducs.Traduc(11937)
        If Not mc_tr.Grabar(False, True, True, True) Then ClienteRemesaInsertaAuto = 0

#End Region


        ' When the table can't be loaded, the function returns a translated message before any
        ' customer is written. The client and remittance types above have already been saved by
        ' then.
        cr = LoadFatsTable(56, 1, 86)

        If cr Is Nothing Then

            Return Traducs.Traducs.Traduc(11934)

        End If

        WriteLog("--- CLIENTES ---", 1)

        ' Select with no arguments returns every row of the table in its current order.
        For Each [or] In cr.Select
            d.Enlazar([or])

            If _progressCallback IsNot Nothing Then _progressCallback.Invoke(Traducs.Traducs.Traduc(11938) & d.CampoCodigo(1, 0) & "...")

            ' The new customer's code is the source value in column 1, which also labels every log
            ' line for this row.
            kt.Nuevo(d.CampoCodigo(1, 0))

            kt.CustomerRow.Nombre_Fiscal = d.CampoString(2, 0)
            kt.CustomerRow.Nombre_Fiscal_Largo = ""
            kt.CustomerRow.Nombre_Comercial = d.CampoString(39, 0)
            ' The alias copies the fiscal name from column 2.
            kt.CustomerRow._Alias = d.CampoString(2, 0)
            kt.CustomerRow.Direccion = d.CampoString(3, 0)
            kt.CustomerRow.Codigo_Postal = d.CampoString(5, 0)
            kt.CustomerRow.Poblacion = d.CampoString(4, 0)
            kt.CustomerRow.Provincia = d.CampoString(6, 0)
            kt.CustomerRow.Tel_Fijo = d.CampoString(7, 0)
            kt.CustomerRow.Tel_Movil = d.CampoString(8, 0)
            kt.CustomerRow.Nif = d.CampoString(9, 0)
            kt.CustomerRow.CodigoPaisResidencia_Cliente = 0
            kt.CustomerRow.TipoDocumento_Cliente = 1
            kt.CustomerRow.E_Mail = d.CampoString(35, 0)
            kt.CustomerRow.Observaciones = d.CampoString(11, 0)
            kt.CustomerRow.Descuento = d.CampoDecimal(10, 0)
            kt.CustomerRow.Cliente_Habitual = d.CampoLogico(20)
            ' Column 22 also feeds Tpv_QueTarifaAplicar and Tarifa_Cliente further down, so all
            ' three price settings start with the same value.
            kt.CustomerRow.Tipo_Precio = d.CampoDecimal(22, 1)
            kt.CustomerRow.Forma_Pago = d.CampoDecimal(23, 1)
            kt.CustomerRow.Recargo_Equiv = d.CampoLogico(24)
            kt.CustomerRow.Dia_Pago1 = d.CampoDecimal(25, 0)
            kt.CustomerRow.Dia_Pago2 = d.CampoDecimal(26, 0)
            ' Joins three string columns in the order 33, 32, 27. For example "2100", "0418" and
            ' "0200051332" give "210004180200051332".
            kt.CustomerRow.Cuenta_Corriente = d.CampoString(33, 0) + d.CampoString(32, 0) + d.CampoString(27, 0)
            ' The source flag is inverted: a true value in column 34 stores False here.
            kt.CustomerRow.Albaranes_No_Valorados = Not d.CampoLogico(34)
            ' Fields with no source column are set explicitly to "", 0, False or
            ' zSQL.FechaMinima. A newly mapped source column should replace its constant
            ' here.
            kt.CustomerRow.SEPA_BIC = ""
            kt.CustomerRow.SEPA_Codigo_Mandato = ""
            kt.CustomerRow.SEPA_Codigo_Pais = ""
            kt.CustomerRow.SEPA_Comunicar_Ref_Mandato = False
            kt.CustomerRow.SEPA_Cta_Corriente_Anterior = ""
            kt.CustomerRow.SEPA_Estado_Recibos = 0
            kt.CustomerRow.SEPA_Fecha_Mandato = zSQL.FechaMinima
            kt.CustomerRow.SEPA_IBAM_Anterior = ""
            kt.CustomerRow.SEPA_Notificar_cambio_Banco = False
            kt.CustomerRow.SEPA_Notificar_Cambio_Cuenta = False
            kt.CustomerRow.Aplicar_Tarifa_En_Venta = d.CampoLogico(65)
            kt.CustomerRow.Credito = d.CampoLogico(83)
            kt.CustomerRow.Facturar_Desde_Tpv_Que_Hacer = d.CampoDecimal(84, 0)
            kt.CustomerRow.Terminal_Facturar = d.CampoCodigo(85, 0)
            kt.CustomerRow.Pedir_Cobro_Facturar_Tpv = d.CampoLogico(86)
            kt.CustomerRow.Fecha_Alta = zSQL.FechaMinima
            kt.CustomerRow.Direccion2 = ""
            kt.CustomerRow.Telefono2 = ""
            kt.CustomerRow.Fax = ""
            kt.CustomerRow.Web = ""
            kt.CustomerRow.Direccion1_Envio = ""
            kt.CustomerRow.Direccion2_Envio = ""
            kt.CustomerRow.Codigo_Postal_Envio = ""
            kt.CustomerRow.Poblacion_Envio = ""
            kt.CustomerRow.Provincia_Envio = ""
            kt.CustomerRow.Telefono1_Envio = ""
            kt.CustomerRow.Telefono2_Envio = ""
            kt.CustomerRow.Fax_Envio = ""
            kt.CustomerRow.EMail_Envio = ""
            kt.CustomerRow.Forma_Envio = ""
            kt.CustomerRow.Codigo_Agencia_Transporte = 0
            kt.CustomerRow.Retencion = False
            kt.CustomerRow.Porcen_Retencion = 0
            kt.CustomerRow.Num_Copias_Fra = 0
            kt.CustomerRow.Total_Credito_Disponible = 0
            kt.CustomerRow.Bloquear_Si_Credito_Superado = False
            kt.CustomerRow.Inicio_Cta_IBAN = ""
            kt.CustomerRow.Nombre_Banco = ""
            kt.CustomerRow.Direccion_Banco = ""
            kt.CustomerRow.Poblacion_Banco = ""
            kt.CustomerRow.Telefono_Banco = ""
            kt.CustomerRow.EMail_Banco = ""
            kt.CustomerRow.Representante = d.CampoCodigo(29, 0)
            kt.CustomerRow.Porcen_Comision = 0
            kt.CustomerRow.Zona = d.CampoCodigo(15, 0)
            kt.CustomerRow.Bloquear_Ventas = False
            kt.CustomerRow.Motivo_Bloqueo = ""
            kt.CustomerRow.Fecha_Inicio_Bloqueo = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Final_Bloqueo = zSQL.FechaMinima
            kt.CustomerRow.Una_Fra_Por_Albaran = False
            kt.CustomerRow.Minimo_A_Facturar = 0
            kt.CustomerRow.Fecha_Inicio_Vacaciones1 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Inicio_Vacaciones2 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Inicio_Vacaciones3 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Inicio_Vacaciones4 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Final_Vacaciones1 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Final_Vacaciones2 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Final_Vacaciones3 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Final_Vacaciones4 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Vto_Vacaciones1 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Vto_Vacaciones2 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Vto_Vacaciones3 = zSQL.FechaMinima
            kt.CustomerRow.Fecha_Vto_Vacaciones4 = zSQL.FechaMinima
            kt.CustomerRow.Dias_Vto_Vacaciones1 = 0
            kt.CustomerRow.Dias_Vto_Vacaciones2 = 0
            kt.CustomerRow.Dias_Vto_Vacaciones3 = 0
            kt.CustomerRow.Dias_Vto_Vacaciones4 = 0
            kt.CustomerRow.En_Vacaciones_No_Pedidos = False
            kt.CustomerRow.En_Vacaciones_No_Albaranes = False
            kt.CustomerRow.En_Vacaciones_No_Facturas = False
            kt.CustomerRow.Responsable_Trazabilidad = ""
            kt.CustomerRow.Direccion_Trazabilidad = ""
            kt.CustomerRow.Codigo_Postal_Trazabilidad = ""
            kt.CustomerRow.Poblacion_Trazabilidad = ""
            kt.CustomerRow.Telefono1_Trazabilidad = ""
            kt.CustomerRow.Telefono2_Trazabilidad = ""
            kt.CustomerRow.EMail_Trazabilidad = ""
            kt.CustomerRow.Codigo_Iva = d.CampoCodigo(28, 0)
            kt.CustomerRow.Pais = ""
            kt.CustomerRow.NoEnviar_Documentacion_Email = False
            kt.CustomerRow.Enviar_Email_Publicidad = False
            kt.CustomerRow.Persona_QueEfectua_BloqueoVentas = ""
            kt.CustomerRow.Porcen_Retencion_Comercial = 0
            kt.CustomerRow.UnaFra_Por_Delegacion = False
            kt.CustomerRow.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = False

            ' With TPV the type comes from column 53. Without it, the type is 1 or 0, depending on
            ' whether the auto-created type saved.
            If AppConfiguration.HasTpv() Then
                kt.CustomerRow.Tipo_Cliente = d.CampoCodigo(53, 0)
            Else
                kt.CustomerRow.Tipo_Cliente = ClienteInsertaAuto
            End If

            kt.CustomerRow.RiesgoEnEmpresaDeCredito = 0
            kt.CustomerRow.Tpv_QueTarifaAplicar = d.CampoDecimal(22, 1)
            kt.CustomerRow.Aplicar_Ofertas_En_TPV = False

            kt.CustomerRow.Cliente_Modificado = True
            kt.CustomerRow.Serie_Venta_Tpv = ""
            kt.CustomerRow.Serie_Venta_Tpv2 = ""
            kt.CustomerRow.Serie_Venta_Tpv3 = ""
            kt.CustomerRow.Opcion_Documentos_Tpv = 3
            kt.CustomerRow.Tipo_Remesa = ClienteRemesaInsertaAuto
            kt.CustomerRow.Tarifa_Cliente = d.CampoDecimal(22, 1)
            ' Every customer starts as its own paying customer. The TPV pass later replaces this
            ' from column 37 when that column names another existing customer.
            kt.CustomerRow.ClienteDePago_EnTicketsPendientes = kt.CustomerRow.Codigo

            ' Any failure while copying the photo is swallowed. Ruta_Foto then keeps whatever
            ' Nuevo left, and the customer is still saved.
            Try
                If d.CampoString(82, 0) <> "" Then
                    ' The target file is named after the customer code inside the shared images
                    ' folder.
                    Dim NombreImag As String = zClsAplicacion.Rutas.ImagenesCompartidas & "\" & "FotoCliente-" & kt.CustomerRow.Codigo & ".jpg"
                    ' An existing file with that name is deleted first, because CopyFile without
                    ' its overwrite option throws when the target exists.
                    If My.Computer.FileSystem.FileExists(NombreImag) Then My.Computer.FileSystem.DeleteFile(NombreImag)
                    My.Computer.FileSystem.CopyFile(d.CampoString(82, 0), NombreImag)
                    ' Only a "#" prefix and the file name are stored, not the full folder path.
                    kt.CustomerRow.Ruta_Foto = "#FotoCliente-" & kt.CustomerRow.Codigo & ".jpg"
                End If
            Catch Exc As Exception
            End Try

            kt.CustomerRow.Fecha_Nacimiento = d.CampoFecha(50)
            ' Only "H" gives 1. Any other value, including an empty string, gives 2.
            If d.CampoString(51, 0) = "H" Then
                kt.CustomerRow.Hombre_Mujer = 1
            Else
                kt.CustomerRow.Hombre_Mujer = 2
            End If

            ' The three reminders come from alternating columns: dates in 54, 56, 58 and
            ' descriptions in 55, 57, 59.
            kt.CustomerRow.Recordatorio_Fecha1 = d.CampoFecha(54)
            kt.CustomerRow.Recordatorio_Fecha2 = d.CampoFecha(56)
            kt.CustomerRow.Recordatorio_Fecha3 = d.CampoFecha(58)
            kt.CustomerRow.Recordatorio_Descripcion1 = d.CampoString(55, 0)
            kt.CustomerRow.Recordatorio_Descripcion2 = d.CampoString(57, 0)
            kt.CustomerRow.Recordatorio_Descripcion3 = d.CampoString(59, 0)
            kt.CustomerRow.Recordatorio_Dia1 = 0
            kt.CustomerRow.Recordatorio_Dia2 = 0
            kt.CustomerRow.Recordatorio_Dia3 = 0
            kt.CustomerRow.Recordatorio_DescDia1 = ""
            kt.CustomerRow.Recordatorio_DescDia2 = ""
            kt.CustomerRow.Recordatorio_DescDia3 = ""
            kt.CustomerRow.Recordatorio_DiaMes1 = 0
            kt.CustomerRow.Recordatorio_DiaMes2 = 0
            kt.CustomerRow.Recordatorio_DiaMes3 = 0
            kt.CustomerRow.Recordatorio_DiaMes4 = 0
            kt.CustomerRow.Recordatorio_DiaMes5 = 0
            kt.CustomerRow.Recordatorio_DiaMes6 = 0
            kt.CustomerRow.Recordatorio_DescDiaMes1 = ""
            kt.CustomerRow.Recordatorio_DescDiaMes2 = ""
            kt.CustomerRow.Recordatorio_DescDiaMes3 = ""
            kt.CustomerRow.Ficha_Entrada1 = d.CampoCodigo(60, 0)
            kt.CustomerRow.Ficha_Entrada2 = d.CampoCodigo(61, 0)
            kt.CustomerRow.Ficha_Entrada3 = d.CampoCodigo(62, 0)
            kt.CustomerRow.Ficha_Entrada4 = d.CampoCodigo(63, 0)
            kt.CustomerRow.Ficha_Entrada5 = d.CampoCodigo(64, 0)
            kt.CustomerRow.AvisosEnAlbaranes = ""
            kt.CustomerRow.Cuenta_PGC = ""
            kt.CustomerRow.Emitir_Fra_Por_Empleado = False
            kt.CustomerRow.Deshabilitar_Sin_Empleado = False
            kt.CustomerRow.Imp_Pendiente_Cobrar = 0
            kt.CustomerRow.Imp_Pendiente_Facturar = 0
            kt.CustomerRow.Importe_Cobrado_Albaranes = 0
            kt.CustomerRow.Total_Credito_Pendiente = 0
            kt.CustomerRow.Imp_Max_Credito = 0
            kt.CustomerRow.Avisar_Credito_Superado = False
            kt.CustomerRow.No_Pend_Si_Credito_Superado = False
            kt.CustomerRow.Puntos_Fusion = 0
            kt.CustomerRow.Fecha_Fusion = zSQL.FechaMinima
            kt.CustomerRow.Codigo_Calle_SDO = 0
            kt.CustomerRow.Numero_SDO = ""
            kt.CustomerRow.Codigo_Calle_Envio_SDO = 0
            kt.CustomerRow.Direccion_Envio_SDO = ""
            kt.CustomerRow.Numero_Envio_SDO = ""
            kt.CustomerRow.Codigo_Postal_Envio_SDO = ""
            kt.CustomerRow.Poblacion_Envio_SDO = ""
            kt.CustomerRow.Tel_Fijo_Envio_SDO = ""
            kt.CustomerRow.Tel_Movil_Envio_SDO = ""
            kt.CustomerRow.Nota_Ultimo_Pedido1_SDO = ""
            kt.CustomerRow.Nota_Ultimo_Pedido2_SDO = ""
            kt.CustomerRow.Nota_Ultimo_Pedido3_SDO = ""
            kt.CustomerRow.Nota_Ultimo_Pedido4_SDO = ""
            kt.CustomerRow.Entrega_Cliente_SDO = 0
            kt.CustomerRow.Tipo_Ultimo_Consumo_SDO = 0
            kt.CustomerRow.Numero_Ultimo_Consumo_SDO = 0
            kt.CustomerRow.Terminal_Ultimo_Consumo_SDO = 0
            kt.CustomerRow.Serie_Ultimo_Consumo_SDO = ""
            kt.CustomerRow.Fecha_Ultimo_Consumo_SDO = zSQL.FechaMinima
            kt.CustomerRow.Importe_Ultimo_Consumo_SDO = 0
            kt.CustomerRow.Total_Ventas_Mes_SDO = 0
            kt.CustomerRow.Numero_Ventas_Mes_SDO = 0
            kt.CustomerRow.Mes_Ventas_SDO = 0
            kt.CustomerRow.Total_ventas_Anyo_SDO = 0
            kt.CustomerRow.Numero_Ventas_Anyo_SDO = 0
            kt.CustomerRow.Anyo_Ventas_SDO = 0
            kt.CustomerRow.Total_Ventas_SDO = 0
            kt.CustomerRow.Numero_Ventas_SDO = 0
            kt.CustomerRow.Fecha_CaducidadTarjeta = zSQL.FechaMinima
            kt.CustomerRow.BloquearCargaTarjetaPrepago_EnVending = False
            kt.CustomerRow.SubTarjeta_Activa = 0
            kt.CustomerRow.Cliente_Inactivo = False
            kt.CustomerRow.Motivo_Cliente_Inactivo = ""
            kt.CustomerRow.Numero_Identificacion_Local_TarjetasPrepago = ""
            kt.CustomerRow.Codigo_Pulsera = ""
            kt.CustomerRow.CodigoAlternativoCliente = ""

            ' Created for each row, so every customer gets one substitution per rejected column.
            Dim ColumnasSustituidas As New System.Collections.Generic.List(Of String)
            ' Each failed save is retried after the rejected columns get fallback values. The loop
            ' ends on a successful save, on an Exit Do that skips the customer, or on a Return
            ' that aborts the whole import.
            Do While Not kt.Grabar(False, True, True, True)
                Dim ColumnasError() As DataColumn
                ColumnasError = kt.CustomerRow.GetColumnsInError
                ' A failure with no column flagged stops the entire import with the maintenance
                ' error text. Later rows are not imported, and the TPV pass and history save are
                ' skipped.
                If ColumnasError.Length <= 0 Then
                    Return kt.CadenaExcepcion
                End If

                ' Trace: Forma_Pago 7 is rejected, so it becomes 99, gets logged and is retried.
                ' If 99 is also rejected, the name is already in the list, so the customer is
                ' logged as not generated and skipped.
                For Each ColumnaError As DataColumn In ColumnasError
                    ' A column still rejected after its replacement value skips the customer.
                    If ColumnasSustituidas.Contains(ColumnaError.ColumnName) Then
                        ' Each skip is written twice, with WriteLog's second argument set to 2 and
                        ' then 1.
                        WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 2)
                        WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 1)
                        ' Exit Do leaves both this For and the retry loop, so processing moves on
                        ' to the next source row.
                        Exit Do
                    End If
                    ColumnasSustituidas.Add(ColumnaError.ColumnName)
                    ' Columns that point to other master tables get fallback code 99, or 0 for the
                    ' terminal. Anything not listed here makes the customer be skipped.
                    Select Case ColumnaError.ColumnName
                        Case "Forma_Pago"
                            kt.CustomerRow.Forma_Pago = 99
                            WriteLog("F. Pago " & d.CampoDecimal(23, 1) & " inexistente. Se asignará F. Pago 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Terminal_Facturar"
                            kt.CustomerRow.Terminal_Facturar = 0
                            WriteLog("Terminal " & d.CampoCodigo(85, 0) & " inexistente. Se asignará Terminal 0 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Representante"
                            kt.CustomerRow.Representante = 99
                            WriteLog("Representante " & d.CampoCodigo(29, 0) & " inexistente. Se asignará representante 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Zona"
                            kt.CustomerRow.Zona = 99
                            WriteLog("Zona " & d.CampoCodigo(15, 0) & " inexistente. Se asignará Zona 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Codigo_Iva"
                            kt.CustomerRow.Codigo_Iva = 99
                            WriteLog("Iva " & d.CampoCodigo(28, 0) & " inexistente. Se asignará Iva 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Tipo_Cliente"
                            kt.CustomerRow.Tipo_Cliente = 99
                            WriteLog("Tipo Cliente Pel. " & d.CampoCodigo(53, 0) & " inexistente. Se asignará Tipo Cliente 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        ' A rejected Nif is never replaced, so the customer is skipped on its
                        ' first rejection.
                        Case "Nif"
                            WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 2)
                            WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 1)
                            Exit Do

                        ' The Ficha_Entrada fields are reset to 0 without any log line.
                        Case "Ficha_Entrada1"
                            kt.CustomerRow.Ficha_Entrada1 = 0
                        Case "Ficha_Entrada2"
                            kt.CustomerRow.Ficha_Entrada2 = 0
                        Case "Ficha_Entrada3"
                            kt.CustomerRow.Ficha_Entrada3 = 0
                        Case "Ficha_Entrada4"
                            kt.CustomerRow.Ficha_Entrada4 = 0
                        Case "Ficha_Entrada5"
                            kt.CustomerRow.Ficha_Entrada5 = 0
                        Case Else
                            WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 2)
                            WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 1)
                            Exit Do
                    End Select
                Next
            Loop

        Next

        ' Una vez se han insertado todos los clientes los clientes de pago
        ' En los tickets con clientes pendiente de facturar

        Dim mens As String

        ' The payer link needs every customer to be saved first, because the payer's code is
        ' checked with Leer before being assigned.
        If AppConfiguration.HasTpv() Then

            ' si no hay tpv, esto no se hace
            For Each [or] In cr.Select
                ' The same rows are walked again in the same order, rebinding d to each one.
                d.Enlazar([or])

                If _progressCallback IsNot Nothing Then _progressCallback.Invoke(Traducs.Traducs.Traduc(11939) & d.CampoCodigo(1, 0) & "...")

                ' Rows whose payer column equals their own code are skipped, keeping the
                ' self-reference set during import.
                If d.CampoCodigo(37, 0) = d.CampoCodigo(1, 0) Then Continue For

                ' Leer on the payer code acts as an existence check. If that customer is missing,
                ' the current customer keeps itself as payer.
                If kt.Leer(d.CampoCodigo(37, 0)) Then
                    Try
                        ' Reloads the customer being updated, replacing the payer row just read.
                        kt.Leer(d.CampoCodigo(1, 0))
                        kt.CustomerRow.ClienteDePago_EnTicketsPendientes = d.CampoCodigo(37, 0)
                        ' A false result from Grabar is not checked. Only thrown exceptions reach
                        ' the log below.
                        kt.Grabar(False, True, True, True)
                    Catch ex As Exception
                        WriteLog("ERROR al asignar cliente de pago al cliente " & kt.CustomerRow.Codigo & ex.Message, 2)
                    End Try
                End If

            Next

            ' A failure here is only logged. The function still returns "" as success.
            mens = SaveDocumentedHistories()
            If mens <> "" Then
                WriteLog("ERROR al grabar Historiales Documentados de clientes. " & mens, 2)
            End If

        End If

        ' An empty string tells the caller the import finished. Skipped customers appear only in
        ' the log.
        Return ""

    End Function


End Class
