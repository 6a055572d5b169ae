Imports CapaUtil

Partial Public Class ArticleImporter3


    ''' <summary>
    ''' Imports every customer in two passes, because pending-ticket payers can only be linked once
    ''' all customers exist. Returns "" on success. Returns a translated message if the source
    ''' cannot be read. Returns kt.CadenaExcepcion if a save fails without naming a column; in that
    ''' case earlier customers stay saved and the second pass never runs.
    ''' </summary>
    Public Function ImportClients(ByVal flag As Boolean) As String
        Dim ClienteInsertaAuto As Integer
        Dim ClienteRemesaInsertaAuto As Integer


        Dim cr As New DataTable
        Dim [or] As DataRow
        Dim d As New DatarowFATS

        Dim kt As New CustomerMaintenance(False, False, False, False, False)

        Dim mc_fp As New ClientTypeEditor
        Dim mc_tr As New InvoiceRecord2


#Region " Ficheros de traspaso "

        ' The progress callback is optional, so every call to it is guarded.
        If _progressCallback IsNot Nothing Then _progressCallback.Invoke(Traducs.Traducs.Traduc(11935))

#End Region


#Region " Algunas tablas maestras que pueden ser necesarias "

        ' Without a TPV, every customer gets automatic client type 1 instead of source column 53.
        ' If that type cannot be saved, 0 is used.
        If Not AppConfiguration.HasTpv() Then
            ClienteInsertaAuto = 1

            mc_fp.Nuevo(1)
            mc_fp.CurrentRow.Descripcion = Traducs.Traducs.Traduc(11936)
            If Not mc_fp.Grabar(False, True, True, True) Then ClienteInsertaAuto = 0

        End If

        ' Remittance type 1 is created on every run; if its save fails, customers get remittance
        ' type 0.
        ClienteRemesaInsertaAuto = 1

        mc_tr.Nuevo(1)
        mc_tr.CurrentRow.Descripcion = Traducs.Traducs.Traduc(11937)
        If Not mc_tr.Grabar(False, True, True, True) Then ClienteRemesaInsertaAuto = 0

#End Region


        cr = LoadFatsTable(56, 1, 86)

        ' Nothing means the source could not be read. The function returns before writing the log
        ' header or creating any customer.
        If cr Is Nothing Then

            Return Traducs.Traducs.Traduc(11934)

        End If

        WriteLog("--- CLIENTES ---", 1)

        ' d and kt are reused for every row: Enlazar rebinds d, and Nuevo starts a fresh record in
        ' kt.
        For Each [or] In cr.Select
            d.Enlazar([or])

            If _progressCallback IsNot Nothing Then _progressCallback.Invoke(Traducs.Traducs.Traduc(11938) & d.CampoCodigo(1, 0) & "...")

            kt.Nuevo(d.CampoCodigo(1, 0))

            kt.CurrentRow.Nombre_Fiscal = d.CampoString(2, 0)
            kt.CurrentRow.Nombre_Fiscal_Largo = ""
            kt.CurrentRow.Nombre_Comercial = d.CampoString(39, 0)
            ' The alias is copied from the same source column as the fiscal name.
            kt.CurrentRow._Alias = d.CampoString(2, 0)
            kt.CurrentRow.Direccion = d.CampoString(3, 0)
            kt.CurrentRow.Codigo_Postal = d.CampoString(5, 0)
            kt.CurrentRow.Poblacion = d.CampoString(4, 0)
            kt.CurrentRow.Provincia = d.CampoString(6, 0)
            kt.CurrentRow.Tel_Fijo = d.CampoString(7, 0)
            kt.CurrentRow.Tel_Movil = d.CampoString(8, 0)
            kt.CurrentRow.Nif = d.CampoString(9, 0)
            kt.CurrentRow.CodigoPaisResidencia_Cliente = 0
            kt.CurrentRow.TipoDocumento_Cliente = 1
            kt.CurrentRow.E_Mail = d.CampoString(35, 0)
            kt.CurrentRow.Observaciones = d.CampoString(11, 0)
            kt.CurrentRow.Descuento = d.CampoDecimal(10, 0)
            kt.CurrentRow.Cliente_Habitual = d.CampoLogico(20)
            ' Column 22 also fills Tpv_QueTarifaAplicar and Tarifa_Cliente further down. A change
            ' to this mapping must be repeated in all three places.
            kt.CurrentRow.Tipo_Precio = d.CampoDecimal(22, 1)
            kt.CurrentRow.Forma_Pago = d.CampoDecimal(23, 1)
            kt.CurrentRow.Recargo_Equiv = d.CampoLogico(24)
            kt.CurrentRow.Dia_Pago1 = d.CampoDecimal(25, 0)
            kt.CurrentRow.Dia_Pago2 = d.CampoDecimal(26, 0)
            ' The account is the plain concatenation of columns 33, 32 and 27 in that order, with
            ' no separator. For example, "1234", "5678" and "90" give "1234567890".
            kt.CurrentRow.Cuenta_Corriente = d.CampoString(33, 0) + d.CampoString(32, 0) + d.CampoString(27, 0)
            ' The source flag has the opposite meaning, so it is negated.
            kt.CurrentRow.Albaranes_No_Valorados = Not d.CampoLogico(34)
            ' Fields with no source column are set explicitly to "", 0, False or
            ' zSQL.FechaMinima. A newly mapped source column should replace its constant
            ' here.
            kt.CurrentRow.SEPA_BIC = ""
            kt.CurrentRow.SEPA_Codigo_Mandato = ""
            kt.CurrentRow.SEPA_Codigo_Pais = ""
            kt.CurrentRow.SEPA_Comunicar_Ref_Mandato = False
            kt.CurrentRow.SEPA_Cta_Corriente_Anterior = ""
            kt.CurrentRow.SEPA_Estado_Recibos = 0
            kt.CurrentRow.SEPA_Fecha_Mandato = zSQL.FechaMinima
            kt.CurrentRow.SEPA_IBAM_Anterior = ""
            kt.CurrentRow.SEPA_Notificar_cambio_Banco = False
            kt.CurrentRow.SEPA_Notificar_Cambio_Cuenta = False
            kt.CurrentRow.Aplicar_Tarifa_En_Venta = d.CampoLogico(65)
            kt.CurrentRow.Credito = d.CampoLogico(83)
            kt.CurrentRow.Facturar_Desde_Tpv_Que_Hacer = d.CampoDecimal(84, 0)
            kt.CurrentRow.Terminal_Facturar = d.CampoCodigo(85, 0)
            kt.CurrentRow.Pedir_Cobro_Facturar_Tpv = d.CampoLogico(86)
            kt.CurrentRow.Fecha_Alta = zSQL.FechaMinima
            kt.CurrentRow.Direccion2 = ""
            kt.CurrentRow.Telefono2 = ""
            kt.CurrentRow.Fax = ""
            kt.CurrentRow.Web = ""
            kt.CurrentRow.Direccion1_Envio = ""
            kt.CurrentRow.Direccion2_Envio = ""
            kt.CurrentRow.Codigo_Postal_Envio = ""
            kt.CurrentRow.Poblacion_Envio = ""
            kt.CurrentRow.Provincia_Envio = ""
            kt.CurrentRow.Telefono1_Envio = ""
            kt.CurrentRow.Telefono2_Envio = ""
            kt.CurrentRow.Fax_Envio = ""
            kt.CurrentRow.EMail_Envio = ""
            kt.CurrentRow.Forma_Envio = ""
            kt.CurrentRow.Codigo_Agencia_Transporte = 0
            kt.CurrentRow.Retencion = False
            kt.CurrentRow.Porcen_Retencion = 0
            kt.CurrentRow.Num_Copias_Fra = 0
            kt.CurrentRow.Total_Credito_Disponible = 0
            kt.CurrentRow.Bloquear_Si_Credito_Superado = False
            kt.CurrentRow.Inicio_Cta_IBAN = ""
            kt.CurrentRow.Nombre_Banco = ""
            kt.CurrentRow.Direccion_Banco = ""
            kt.CurrentRow.Poblacion_Banco = ""
            kt.CurrentRow.Telefono_Banco = ""
            kt.CurrentRow.EMail_Banco = ""
            kt.CurrentRow.Representante = d.CampoCodigo(29, 0)
            kt.CurrentRow.Porcen_Comision = 0
            kt.CurrentRow.Zona = d.CampoCodigo(15, 0)
            kt.CurrentRow.Bloquear_Ventas = False
            kt.CurrentRow.Motivo_Bloqueo = ""
            kt.CurrentRow.Fecha_Inicio_Bloqueo = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Final_Bloqueo = zSQL.FechaMinima
            kt.CurrentRow.Una_Fra_Por_Albaran = False
            kt.CurrentRow.Minimo_A_Facturar = 0
            kt.CurrentRow.Fecha_Inicio_Vacaciones1 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Inicio_Vacaciones2 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Inicio_Vacaciones3 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Inicio_Vacaciones4 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Final_Vacaciones1 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Final_Vacaciones2 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Final_Vacaciones3 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Final_Vacaciones4 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Vto_Vacaciones1 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Vto_Vacaciones2 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Vto_Vacaciones3 = zSQL.FechaMinima
            kt.CurrentRow.Fecha_Vto_Vacaciones4 = zSQL.FechaMinima
            kt.CurrentRow.Dias_Vto_Vacaciones1 = 0
            kt.CurrentRow.Dias_Vto_Vacaciones2 = 0
            kt.CurrentRow.Dias_Vto_Vacaciones3 = 0
            kt.CurrentRow.Dias_Vto_Vacaciones4 = 0
            kt.CurrentRow.En_Vacaciones_No_Pedidos = False
            kt.CurrentRow.En_Vacaciones_No_Albaranes = False
            kt.CurrentRow.En_Vacaciones_No_Facturas = False
            kt.CurrentRow.Responsable_Trazabilidad = ""
            kt.CurrentRow.Direccion_Trazabilidad = ""
            kt.CurrentRow.Codigo_Postal_Trazabilidad = ""
            kt.CurrentRow.Poblacion_Trazabilidad = ""
            kt.CurrentRow.Telefono1_Trazabilidad = ""
            kt.CurrentRow.Telefono2_Trazabilidad = ""
            kt.CurrentRow.EMail_Trazabilidad = ""
            kt.CurrentRow.Codigo_Iva = d.CampoCodigo(28, 0)
            kt.CurrentRow.Pais = ""
            kt.CurrentRow.NoEnviar_Documentacion_Email = False
            kt.CurrentRow.Enviar_Email_Publicidad = False
            kt.CurrentRow.Persona_QueEfectua_BloqueoVentas = ""
            kt.CurrentRow.Porcen_Retencion_Comercial = 0
            kt.CurrentRow.UnaFra_Por_Delegacion = False
            kt.CurrentRow.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = False

            ' ClienteInsertaAuto is set only in the non-TPV branch above, and only that branch
            ' reads it.
            If AppConfiguration.HasTpv() Then
                kt.CurrentRow.Tipo_Cliente = d.CampoCodigo(53, 0)
            Else
                kt.CurrentRow.Tipo_Cliente = ClienteInsertaAuto
            End If

            kt.CurrentRow.RiesgoEnEmpresaDeCredito = 0
            kt.CurrentRow.Tpv_QueTarifaAplicar = d.CampoDecimal(22, 1)
            kt.CurrentRow.Aplicar_Ofertas_En_TPV = False

            kt.CurrentRow.Cliente_Modificado = True
            kt.CurrentRow.Serie_Venta_Tpv = ""
            kt.CurrentRow.Serie_Venta_Tpv2 = ""
            kt.CurrentRow.Serie_Venta_Tpv3 = ""
            kt.CurrentRow.Opcion_Documentos_Tpv = 3
            kt.CurrentRow.Tipo_Remesa = ClienteRemesaInsertaAuto
            kt.CurrentRow.Tarifa_Cliente = d.CampoDecimal(22, 1)
            ' Each customer first pays for itself. The second pass replaces this only for rows
            ' whose column 37 names a different customer.
            kt.CurrentRow.ClienteDePago_EnTicketsPendientes = kt.CurrentRow.Codigo

            ' Any failure while copying the photo is swallowed, so a missing or unreadable photo
            ' never stops the import. Ruta_Foto is set only after the copy returns.
            Try
                If d.CampoString(82, 0) <> "" Then
                    ' For customer code 15, the file is FotoCliente-15.jpg in the shared images
                    ' folder, and Ruta_Foto stores "#FotoCliente-15.jpg".
                    Dim NombreImag As String = zClsAplicacion.Rutas.ImagenesCompartidas & "\" & "FotoCliente-" & kt.CurrentRow.Codigo & ".jpg"
                    ' An earlier photo for the same code is deleted first, so the copy never meets
                    ' an existing target.
                    If My.Computer.FileSystem.FileExists(NombreImag) Then My.Computer.FileSystem.DeleteFile(NombreImag)
                    My.Computer.FileSystem.CopyFile(d.CampoString(82, 0), NombreImag)
                    kt.CurrentRow.Ruta_Foto = "#FotoCliente-" & kt.CurrentRow.Codigo & ".jpg"
                End If
            Catch Exc As Exception
            End Try

            kt.CurrentRow.Fecha_Nacimiento = d.CampoFecha(50)
            ' Any value other than "H", including an empty one, is stored as 2.
            If d.CampoString(51, 0) = "H" Then
                kt.CurrentRow.Hombre_Mujer = 1
            Else
                kt.CurrentRow.Hombre_Mujer = 2
            End If

            kt.CurrentRow.Recordatorio_Fecha1 = d.CampoFecha(54)
            kt.CurrentRow.Recordatorio_Fecha2 = d.CampoFecha(56)
            kt.CurrentRow.Recordatorio_Fecha3 = d.CampoFecha(58)
            kt.CurrentRow.Recordatorio_Descripcion1 = d.CampoString(55, 0)
            kt.CurrentRow.Recordatorio_Descripcion2 = d.CampoString(57, 0)
            kt.CurrentRow.Recordatorio_Descripcion3 = d.CampoString(59, 0)
            kt.CurrentRow.Recordatorio_Dia1 = 0
            kt.CurrentRow.Recordatorio_Dia2 = 0
            kt.CurrentRow.Recordatorio_Dia3 = 0
            kt.CurrentRow.Recordatorio_DescDia1 = ""
            kt.CurrentRow.Recordatorio_DescDia2 = ""
            kt.CurrentRow.Recordatorio_DescDia3 = ""
            kt.CurrentRow.Recordatorio_DiaMes1 = 0
            kt.CurrentRow.Recordatorio_DiaMes2 = 0
            kt.CurrentRow.Recordatorio_DiaMes3 = 0
            kt.CurrentRow.Recordatorio_DiaMes4 = 0
            kt.CurrentRow.Recordatorio_DiaMes5 = 0
            kt.CurrentRow.Recordatorio_DiaMes6 = 0
            kt.CurrentRow.Recordatorio_DescDiaMes1 = ""
            kt.CurrentRow.Recordatorio_DescDiaMes2 = ""
            kt.CurrentRow.Recordatorio_DescDiaMes3 = ""
            kt.CurrentRow.Ficha_Entrada1 = d.CampoCodigo(60, 0)
            kt.CurrentRow.Ficha_Entrada2 = d.CampoCodigo(61, 0)
            kt.CurrentRow.Ficha_Entrada3 = d.CampoCodigo(62, 0)
            kt.CurrentRow.Ficha_Entrada4 = d.CampoCodigo(63, 0)
            kt.CurrentRow.Ficha_Entrada5 = d.CampoCodigo(64, 0)
            kt.CurrentRow.AvisosEnAlbaranes = ""
            kt.CurrentRow.Cuenta_PGC = ""
            kt.CurrentRow.Emitir_Fra_Por_Empleado = False
            kt.CurrentRow.Deshabilitar_Sin_Empleado = False
            kt.CurrentRow.Imp_Pendiente_Cobrar = 0
            kt.CurrentRow.Imp_Pendiente_Facturar = 0
            kt.CurrentRow.Importe_Cobrado_Albaranes = 0
            kt.CurrentRow.Total_Credito_Pendiente = 0
            kt.CurrentRow.Imp_Max_Credito = 0
            kt.CurrentRow.Avisar_Credito_Superado = False
            kt.CurrentRow.No_Pend_Si_Credito_Superado = False
            kt.CurrentRow.Puntos_Fusion = 0
            kt.CurrentRow.Fecha_Fusion = zSQL.FechaMinima
            kt.CurrentRow.Codigo_Calle_SDO = 0
            kt.CurrentRow.Numero_SDO = ""
            kt.CurrentRow.Codigo_Calle_Envio_SDO = 0
            kt.CurrentRow.Direccion_Envio_SDO = ""
            kt.CurrentRow.Numero_Envio_SDO = ""
            kt.CurrentRow.Codigo_Postal_Envio_SDO = ""
            kt.CurrentRow.Poblacion_Envio_SDO = ""
            kt.CurrentRow.Tel_Fijo_Envio_SDO = ""
            kt.CurrentRow.Tel_Movil_Envio_SDO = ""
            kt.CurrentRow.Nota_Ultimo_Pedido1_SDO = ""
            kt.CurrentRow.Nota_Ultimo_Pedido2_SDO = ""
            kt.CurrentRow.Nota_Ultimo_Pedido3_SDO = ""
            kt.CurrentRow.Nota_Ultimo_Pedido4_SDO = ""
            kt.CurrentRow.Entrega_Cliente_SDO = 0
            kt.CurrentRow.Tipo_Ultimo_Consumo_SDO = 0
            kt.CurrentRow.Numero_Ultimo_Consumo_SDO = 0
            kt.CurrentRow.Terminal_Ultimo_Consumo_SDO = 0
            kt.CurrentRow.Serie_Ultimo_Consumo_SDO = ""
            kt.CurrentRow.Fecha_Ultimo_Consumo_SDO = zSQL.FechaMinima
            kt.CurrentRow.Importe_Ultimo_Consumo_SDO = 0
            kt.CurrentRow.Total_Ventas_Mes_SDO = 0
            kt.CurrentRow.Numero_Ventas_Mes_SDO = 0
            kt.CurrentRow.Mes_Ventas_SDO = 0
            kt.CurrentRow.Total_ventas_Anyo_SDO = 0
            kt.CurrentRow.Numero_Ventas_Anyo_SDO = 0
            kt.CurrentRow.Anyo_Ventas_SDO = 0
            kt.CurrentRow.Total_Ventas_SDO = 0
            kt.CurrentRow.Numero_Ventas_SDO = 0
            kt.CurrentRow.Fecha_CaducidadTarjeta = zSQL.FechaMinima
            kt.CurrentRow.BloquearCargaTarjetaPrepago_EnVending = False
            kt.CurrentRow.SubTarjeta_Activa = 0
            kt.CurrentRow.Cliente_Inactivo = False
            kt.CurrentRow.Motivo_Cliente_Inactivo = ""
            kt.CurrentRow.Numero_Identificacion_Local_TarjetasPrepago = ""
            kt.CurrentRow.Codigo_Pulsera = ""
            kt.CurrentRow.CodigoAlternativoCliente = ""

            ' Each failed save is retried after replacing the rejected reference columns. A
            ' rejected Nif or any unlisted column logs the customer as not generated and leaves
            ' the loop, so that customer is skipped and the import moves to the next source row.
            Do While Not kt.Grabar(False, True, True, True)
                Dim ColumnasError() As DataColumn
                ColumnasError = kt.CurrentRow.GetColumnsInError
                ' A failure with no column in error cannot be repaired per column, so the whole
                ' import stops here.
                If ColumnasError.Length <= 0 Then
                    Return kt.CadenaExcepcion
                End If

                ' All columns in error are handled before the next retry. An unlisted column still
                ' skips the customer even if others in the same pass were already replaced.
                For Each ColumnaError As DataColumn In ColumnasError
                    Select Case ColumnaError.ColumnName
                        Case "Forma_Pago"
                            ' The original code and the customer are logged before the fallback
                            ' code is saved.
                            kt.CurrentRow.Forma_Pago = 99
                            WriteLog("F. Pago " & d.CampoDecimal(23, 1) & " inexistente. Se asignará F. Pago 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Terminal_Facturar"
                            kt.CurrentRow.Terminal_Facturar = 0
                            WriteLog("Terminal " & d.CampoCodigo(85, 0) & " inexistente. Se asignará Terminal 0 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Representante"
                            kt.CurrentRow.Representante = 99
                            WriteLog("Representante " & d.CampoCodigo(29, 0) & " inexistente. Se asignará representante 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Zona"
                            kt.CurrentRow.Zona = 99
                            WriteLog("Zona " & d.CampoCodigo(15, 0) & " inexistente. Se asignará Zona 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Codigo_Iva"
                            kt.CurrentRow.Codigo_Iva = 99
                            WriteLog("Iva " & d.CampoCodigo(28, 0) & " inexistente. Se asignará Iva 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        Case "Tipo_Cliente"
                            kt.CurrentRow.Tipo_Cliente = 99
                            WriteLog("Tipo Cliente Pel. " & d.CampoCodigo(53, 0) & " inexistente. Se asignará Tipo Cliente 99 al cliente " & d.CampoCodigo(1, 0), 1)

                        ' Nif is never replaced; the customer is logged at levels 2 and 1 and not
                        ' saved.
                        Case "Nif"
                            WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 2)
                            WriteLog("Cliente " & d.CampoCodigo(1, 0) & " no generado." & kt.CadenaExcepcion, 1)
                            Exit Do

                        ' Entry card codes are reset to 0 without a log line, unlike the other
                        ' replacements.
                        Case "Ficha_Entrada1"
                            kt.CurrentRow.Ficha_Entrada1 = 0
                        Case "Ficha_Entrada2"
                            kt.CurrentRow.Ficha_Entrada2 = 0
                        Case "Ficha_Entrada3"
                            kt.CurrentRow.Ficha_Entrada3 = 0
                        Case "Ficha_Entrada4"
                            kt.CurrentRow.Ficha_Entrada4 = 0
                        Case "Ficha_Entrada5"
                            kt.CurrentRow.Ficha_Entrada5 = 0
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

        ' Payer linking and history saving run only when a TPV is present.
        If AppConfiguration.HasTpv() Then

            ' si no hay tpv, esto no se hace
            For Each [or] In cr.Select
                d.Enlazar([or])

                If _progressCallback IsNot Nothing Then _progressCallback.Invoke(Traducs.Traducs.Traduc(11939) & d.CampoCodigo(1, 0) & "...")

                ' Self-payers already hold their own code from the first pass.
                If d.CampoCodigo(37, 0) = d.CampoCodigo(1, 0) Then Continue For

                ' Only links a payer that exists in the master file, since the payer may have been
                ' skipped during import. This Leer also replaces CurrentRow, so the target
                ' customer must be read again before it is edited.
                If kt.Leer(d.CampoCodigo(37, 0)) Then
                    Try
                        kt.Leer(d.CampoCodigo(1, 0))
                        kt.CurrentRow.ClienteDePago_EnTicketsPendientes = d.CampoCodigo(37, 0)
                        kt.Grabar(False, True, True, True)
                    Catch ex As Exception
                        WriteLog("ERROR al asignar cliente de pago al cliente " & kt.CurrentRow.Codigo & ex.Message, 2)
                    End Try
                End If

            Next

            ' History errors are logged only; the function still returns "".
            mens = SaveDocumentedHistories()
            If mens <> "" Then
                WriteLog("ERROR al grabar Historiales Documentados de clientes. " & mens, 2)
            End If

        End If

        Return ""

    End Function


End Class
