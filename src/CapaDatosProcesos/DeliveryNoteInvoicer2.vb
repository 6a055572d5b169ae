' Turns pending delivery notes into sales invoices, customer by customer, and can then print them
' or render them to PDF. GenerateInvoices first calls the EliminarTemporales overloads, which drop
' the previous run's state and reset notes left marked as invoiced without a saved invoice. It
' then calls BuscarErroresDatos, which stops the run when pending notes point to missing
' customers. Each customer's notes are grouped by payment method, by branch and payment method, or
' one note per invoice, and the invoices are numbered in sequence from the caller's number.
' Messages collect through AgregarMensaje into the shared MensajeErrorDatos text, and
' ProcesarMensajes logs them at the end.
Partial Public Class DeliveryNoteInvoicer2

    ''' <summary>
    ''' Shared, so every instance of the class uses this one text. GenerateInvoices clears it at the
    ''' start and returns it, and AgregarMensaje appends to it, so two runs at once in different
    ''' instances would write to the same text.
    ''' </summary>
    Private Shared MensajeErrorDatos As String

    ''' <summary>
    ''' The current run's messages, in the order they arose; ProcesarMensajes writes each one to the
    ''' log.
    ''' </summary>
    Private MensajesUsuario As List(Of String)
    ''' <summary>
    ''' Locks held by the run. EliminarTemporales and ProcesarMensajes dispose each lock, then
    ''' replace or clear the list.
    ''' </summary>
    Private RegistrosBloqueados As List(Of CapaUtil.zClsBloqueo)

    ''' <summary>
    ''' Keeps a message for the user and adds it to the message the run returns.
    ''' </summary>
    Private Sub AgregarMensaje(ByVal Mensaje As String)
        ' Created here if missing, so the method still works when it is called before
        ' EliminarTemporales has set up the list.
        If MensajesUsuario Is Nothing Then MensajesUsuario = New List(Of String)
        MensajesUsuario.Add(Mensaje)
        ' Joins messages with a line break: starting from "", adding "A" gives "A", and then
        ' adding "B" gives "A" & vbCrLf & "B". The returned text therefore never starts with an
        ' empty line.
        MensajeErrorDatos = If(MensajeErrorDatos = "", Mensaje, MensajeErrorDatos & vbCrLf & Mensaje)
    End Sub

    ''' <summary>
    ''' funcion que facturas todos los albaranes según serie 
    ''' </summary>
    ''' <param name="Serie">Serie del Albaran a facturar </param>
    ''' <param name="Serie_Fac">Serie de la factura </param>
    ''' <param name="FecIni">Fecha desde de los albaranes </param>
    ''' <param name="FecFin">Fecha hasta de los albaranes </param>
    ''' <param name="CliIni">Cliente desde</param>
    ''' <param name="CliFin">Cliente hasta </param>
    ''' <returns>Mensaje de error del proceso</returns>
    Public Function GenerateInvoices(ByVal Serie As String, ByVal Serie_Fac As String, ByVal FecIni As Date, ByVal FecFin As Date, ByVal CliIni As Decimal, ByVal CliFin As Decimal, ByVal AplicarMinImpFra As Boolean, ByVal FechaFrasActu As Date, ByVal FechaFrasRec As Date, ByRef Num_De_Factura As Decimal, ByVal Imprimir_Factura As Boolean, ByVal Forzar_Decimales_Euro As Boolean, ByVal Impresora_PorDefecto As System.Drawing.Printing.PrinterSettings, ByRef Hay_Factura As Boolean,
                                    ByVal Enviar_Email_Factura As Boolean, ByVal Num_Albaran As Decimal, ByVal vVentaTabla As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable, ByVal ParametrosExportacion As ExportParameters, ByVal Verifactu As Boolean, ByVal Series_Facturar As CapaDatos.DsSeries.SeriesDataTable) As String

        ' Set when a group fails the fiscal check, so the next group takes the same invoice number
        ' instead of the next one. It is cleared once that number has been handed out again.
        Dim vReutilizarNumFra As Boolean
        Dim vSql As String = ""
        Dim ZAdapter As New CapaUtil.zTableAdapter

        ' The distinct customer codes of the pending notes, in the order the rows arrive.
        Dim vCli() As Decimal = Nothing
        Dim vFormasPagoArray() As Decimal = Nothing

        Dim Una_Fra_Por_Delegacion As Boolean
        Dim Una_Fra_Por_Albaran As Boolean
        Dim vAdaptadorTempAlb As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        Dim vAdaptadorTemp As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        Dim row_Temp As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow

        ' These four arrays run in parallel, one slot per invoice produced, and feed the print and
        ' PDF loop after all customers are done. vIndice is the last used slot, or -1 when there
        ' is none.
        Dim vNumFra() As Decimal = Nothing
        Dim vSerieFac() As String = Nothing
        Dim vFechaFac() As Date = Nothing
        Dim vNumCopiasFra() As Decimal = Nothing

        Dim vIndice As Integer = -1
        Dim vCFiscal As NativeInvoiceDocument
        Dim vDelegacionesArray() As Decimal = Nothing
        Dim vAdaptadorTempFraDel As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        Dim vAdaptadorTempAlbaran As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        Dim vAdaptadorTempFormPago As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        Dim vNumAlbarCif() As Decimal = Nothing
        Dim Minimo_A_Facturar As Decimal
        Minimo_A_Facturar = 0
        Dim vNumCopias As Decimal
        vNumCopias = 0
        ' The last invoice number handed out in this run. 0 means none yet, so the first group
        ' takes Num_De_Factura and each later group adds 1.
        Dim vNumFraGlobal As Decimal
        vNumFraGlobal = 0

        ' Reset here because the field is shared and still holds the text of any earlier run.
        MensajeErrorDatos = ""
        Hay_Factura = False

        ' Upper-cased so the SQL filters and the report lookup compare series the same way the
        ' cleanup overloads store them.
        Serie = Serie.ToUpper
        Serie_Fac = Serie_Fac.ToUpper

        ' Order matters. The parameterless overload first resets the run's lists, including
        ' SeriesRevisadas. Each overload below then records the series it cleans, and
        ' BuscarErroresDatos checks those series next.
        EliminarTemporales()
        EliminarTemporales(Serie)
        EliminarTemporales(Serie_Fac)
        EliminarTemporales(vVentaTabla)
        ' Series from the list are cleaned only in the hospitality sector; otherwise only Serie,
        ' Serie_Fac and the series found in vVentaTabla are cleaned.
        If AppConfiguration.SectorHosteleria() AndAlso Series_Facturar IsNot Nothing Then
            EliminarTemporales(Series_Facturar)
        End If

        ' A pending note whose customer is missing stops the whole run before anything is invoiced
        ' or locked. The message lists each such note.
        Dim vErrorDatos As String = BuscarErroresDatos()
        If vErrorDatos <> "" Then
            AgregarMensaje(Traducs.Traducs.Traduc(7307) & vbCrLf & String.Format(Traducs.Traducs.Traduc(7308), vErrorDatos))
            Return MensajeErrorDatos
        End If

        '// Facturamos los Albaranes -----------------------------------------------------------------------------

        If Series_Facturar IsNot Nothing Then 'Para el seteo de select ya sea por rangos en series o por seleccion manual
            Dim row As CapaDatos.DsSeries.SeriesRow
            Dim Aux_filtro As String = ""
            Dim Aux_2 As String = ""

            ' Builds an OR list over the chosen series, doubling any quotes; series A and B give "
            ' ( Serie = 'A' OR  Serie = 'B') ". Aux_2 stays " OR " after the first row.
            For Each row In Series_Facturar.Select()
                If Aux_filtro <> "" Then Aux_2 = " OR "
                Aux_filtro += $"{Aux_2} Serie = '{row.Serie.Replace("'", "''")}'"
            Next
            Aux_filtro = $" ({Aux_filtro}) "
            ' With no rows the filter would be " () ", which is not valid SQL. It is replaced by a
            ' condition that matches only a series made of a single space.
            If Aux_filtro.Trim = "()" Then
                Aux_filtro = " (Serie = ' ') "
            End If

            ' Loads only notes not yet invoiced and not sent to communications, within the
            ' customer and date ranges. Rows are sorted by customer, then date, and the customer
            ' grouping below relies on that sort.
            vSql = Aux_filtro & " AND Facturado = 'False' AND Enviado_Comunicaciones = 'False' AND Codigo_Cliente >= " & CliIni &
            " AND Codigo_Cliente <= " & CliFin & " AND " & CapaUtil.zSQL.FechaEntre("Fecha_Albaran", FecIni, FecFin)
            ZAdapter.Fill(vAdaptadorTemp, "*", "AlbaranesVenta_Cabecera", vSql, "Codigo_Cliente,Fecha_Albaran", False, True, "")
        Else
            If vVentaTabla Is Nothing Then

                ' A nonzero Num_Albaran narrows the same filter to that one note number.
                If Num_Albaran = 0 Then
                    vSql = "Serie = '" & Serie.Replace("'", "''") & "'" &
                    "  AND Facturado = 'False'" & " AND Enviado_Comunicaciones = 'False' AND Codigo_Cliente >= " & CliIni &
                    " AND Codigo_Cliente <= " & CliFin & " AND " & CapaUtil.zSQL.FechaEntre("Fecha_Albaran", FecIni, FecFin)
                Else
                    vSql = "Serie = '" & Serie.Replace("'", "''") & "'" &
                        "  AND Facturado = 'False'" & " AND Enviado_Comunicaciones = 'False' AND Num_Albaran = " & Num_Albaran & " AND Codigo_Cliente >= " & CliIni &
                        " AND Codigo_Cliente <= " & CliFin & " AND " & CapaUtil.zSQL.FechaEntre("Fecha_Albaran", FecIni, FecFin)
                End If

                ZAdapter.Fill(vAdaptadorTemp, "*", "AlbaranesVenta_Cabecera", vSql, "Codigo_Cliente,Fecha_Albaran", False, True, "")

            Else
                ' The caller's table is used as it is, the same object. No filter for invoiced
                ' state, customer range or dates is applied here.
                vAdaptadorTemp = vVentaTabla

            End If
        End If

        ' Collects each customer once by comparing with the previous row, which works because rows
        ' arrive sorted by customer. Codes 5, 5, 8 give vCli = {5, 8} and vNumMax = 1. With no
        ' rows vNumMax stays -1 and the loop below does not run. For a caller's table this relies
        ' on the table already being sorted by customer.
        Dim vNumMax As Integer = -1
        Dim vClienteAux As Decimal = -1
        For Each row_Temp In vAdaptadorTemp
            If row_Temp.Codigo_Cliente <> vClienteAux Then
                vClienteAux = row_Temp.Codigo_Cliente
                vNumMax = vNumMax + 1
                If vNumMax = 0 Then
                    ReDim vCli(0)
                Else
                    ReDim Preserve vCli(vNumMax)
                End If
                vCli(vNumMax) = vClienteAux
            End If
        Next

        ' One invoice document object is reused for every invoice; Nuevo resets it before each
        ' group.
        vCFiscal = New NativeInvoiceDocument(True, True)
        For i = 0 To vNumMax ' Iteram clientes
            Using vVentaClientes As New CustomerMaintenance(False, False, True, False, False)

                ' Reset for each customer, so values from the previous customer never carry over
                ' when reading this one fails.
                Una_Fra_Por_Delegacion = False
                Una_Fra_Por_Albaran = False
                Minimo_A_Facturar = 0
                vNumCopias = 0

                ' Reads and locks the customer record, since invoicing changes its balance; the
                ' record is saved and unlocked at the end of this block. A Continue For in this
                ' block moves straight to the next customer. The Using block still disposes
                ' vVentaClientes, but the save at the end is not reached for that customer.
                If vVentaClientes.LeerConBloqueo(False, vCli(i)) Then 'Metodo para bloqueo de cliente porque se va a facturar y cambia de saldo

                    Una_Fra_Por_Delegacion = vVentaClientes.CustomerRow.UnaFra_Por_Delegacion
                    Una_Fra_Por_Albaran = vVentaClientes.CustomerRow.Una_Fra_Por_Albaran
                    Minimo_A_Facturar = vVentaClientes.CustomerRow.Minimo_A_Facturar
                    vNumCopias = vVentaClientes.CustomerRow.Num_Copias_Fra

                    ' Si esta activada la opción en calendario entrega no se factura
                    If CustomerMaintenance.ExcluirPorCalendarioEntrega(vCli(i), FechaFrasActu, 3) Then
                        ' A customer excluded by its delivery calendar for the invoice date gets a
                        ' message, and none of its notes are invoiced.
                        AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & Traducs.Traducs.Traduc(7312))
                        Continue For
                    End If
                Else
                    ' A lock conflict and any other read failure get different texts; both skip
                    ' this customer.
                    If vVentaClientes.TipoExcepcion = CapaUtil.zMantenimiento.TipoExcep.ErrorDeBloqueo Then
                        AgregarMensaje(Traducs.Traducs.Traduc(1038) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7314) & vbCrLf & Traducs.Traducs.Traduc(7315))
                    Else
                        AgregarMensaje(Traducs.Traducs.Traduc(1038) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7319) & vbCrLf & Traducs.Traducs.Traduc(7315))
                    End If
                    Continue For
                End If

                ' Empties the previous customer's table before the variable is pointed at this
                ' customer's filtered copy, sorted by date and branch.
                vAdaptadorTempAlb.Clear()

                'Hacemos select para cada cliente
                vAdaptadorTempAlb = CapaUtil.zDatos.CrearTablaEdicion(vAdaptadorTemp, "Codigo_Cliente = " & vCli(i), "Fecha_Albaran,Delegacion")
                '-----------------------------------------------------------------

                '***** Comprobamos que no haya más de 5 tipos de IVA DIferentes si no no seguimos facturando *****
                Dim arrImpuesto As New List(Of Decimal)
                ' Collects the distinct nonzero tax rates across the five rate columns of the
                ' customer's notes; rates 21, 10, 21 and 0 give two rates. The loop stops early
                ' once a sixth rate appears.
                For Each Registro_Cabecera As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In vAdaptadorTempAlb
                    If Registro_Cabecera.Porcen_Iva1 > 0 AndAlso Not arrImpuesto.Contains(Registro_Cabecera.Porcen_Iva1) Then
                        arrImpuesto.Add(Registro_Cabecera.Porcen_Iva1)
                    End If
                    If Registro_Cabecera.Porcen_Iva2 > 0 AndAlso Not arrImpuesto.Contains(Registro_Cabecera.Porcen_Iva2) Then
                        arrImpuesto.Add(Registro_Cabecera.Porcen_Iva2)
                    End If
                    If Registro_Cabecera.Porcen_Iva3 > 0 AndAlso Not arrImpuesto.Contains(Registro_Cabecera.Porcen_Iva3) Then
                        arrImpuesto.Add(Registro_Cabecera.Porcen_Iva3)
                    End If
                    If Registro_Cabecera.Porcen_Iva4 > 0 AndAlso Not arrImpuesto.Contains(Registro_Cabecera.Porcen_Iva4) Then
                        arrImpuesto.Add(Registro_Cabecera.Porcen_Iva4)
                    End If
                    If Registro_Cabecera.Porcen_Iva5 > 0 AndAlso Not arrImpuesto.Contains(Registro_Cabecera.Porcen_Iva5) Then
                        arrImpuesto.Add(Registro_Cabecera.Porcen_Iva5)
                    End If
                    If arrImpuesto.Count > 5 Then Exit For
                Next
                ' More than five distinct rates means none of this customer's notes are invoiced
                ' in this run.
                If arrImpuesto.Count > 5 Then
                    AgregarMensaje(Traducs.Traducs.Traduc(1038) & vCli(i) & vbCrLf & String.Format(Traducs.Traducs.Traduc(7321), AppState.GeneralParams.Nombre_Impuesto_Corto) & vbCrLf & Traducs.Traducs.Traduc(7315))
                    Continue For
                End If

                ' There are three modes. With neither flag, notes are grouped by payment method.
                ' With only the branch flag, they are grouped by branch and then by payment
                ' method. The note flag gives one invoice per note and wins, since both other
                ' blocks require it to be off.
                If Not Una_Fra_Por_Delegacion AndAlso Not Una_Fra_Por_Albaran Then

                    Dim vIndDel As Integer = -1
                    Dim vDelAux As Decimal = -1
                    vFormasPagoArray = Nothing
                    ' Rows are sorted by payment method, so a change from the previous value marks
                    ' a new method: rows with methods 2, 1, 2 sort to 1, 2, 2 and give {1, 2}. The
                    ' -1 start value assumes no method code is -1.
                    For Each row_Temp In vAdaptadorTempAlb.Select("", "Forma_Pago")
                        If row_Temp.Forma_Pago <> vDelAux Then
                            vDelAux = row_Temp.Forma_Pago
                            vIndDel = vIndDel + 1
                            If vIndDel = 0 Then
                                ReDim vFormasPagoArray(0)
                            Else
                                ReDim Preserve vFormasPagoArray(vIndDel)
                            End If
                            vFormasPagoArray(vIndDel) = vDelAux
                        End If
                    Next

                    ' One invoice per payment method, each built from the customer's notes with
                    ' that method, sorted by date.
                    For k = 0 To vIndDel
                        vAdaptadorTempFormPago.Clear()
                        vCFiscal.Nuevo()

                        vAdaptadorTempFormPago = CapaUtil.zDatos.CrearTablaEdicion(vAdaptadorTempAlb, "Forma_Pago = " &
                                             vFormasPagoArray(k), "Fecha_Albaran")

                        '***************************************
                        'Comprobamos el Mínimo a facturar
                        If AplicarMinImpFra AndAlso Minimo_A_Facturar > 0 AndAlso TotalAlbaranes(vAdaptadorTempFormPago) < Minimo_A_Facturar Then
                            ' Reached when the minimum check was requested, the customer has a
                            ' positive minimum and the group's total is below it. A group
                            ' totalling 40 against a minimum of 50 is skipped with this message
                            ' and draws no invoice number.
                            AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & Traducs.Traducs.Traduc(7323))
                        Else

                            ' The number is drawn only after the minimum check, so skipped groups
                            ' leave no gap in the sequence. With Num_De_Factura 100, the saved
                            ' groups get 100, 101 and so on.
                            If Not vReutilizarNumFra Then

                                If vNumFraGlobal = 0 Then
                                    vNumFraGlobal = Num_De_Factura
                                Else
                                    vNumFraGlobal = vNumFraGlobal + 1
                                End If
                            Else
                                vReutilizarNumFra = False
                            End If

                            Dim vIndDeleg As Integer = -1
                            Dim vDelegAux As Decimal = -1
                            Dim vMsgTmpError As String
                            ' Fills the invoice's branch block from the customer's notes sorted by
                            ' branch, across all payment methods. With one branch, its data is
                            ' copied. At the first different branch, the block is overwritten with
                            ' code "0", a fixed label and blank fields, and the scan stops.
                            For Each row_Temp In vAdaptadorTempAlb.Select("", "Delegacion")

                                If row_Temp.Delegacion <> vDelegAux Then
                                    vDelegAux = row_Temp.Delegacion
                                    vIndDeleg = vIndDeleg + 1
                                    '// si hay varias delegaciones
                                    If vIndDeleg > 0 Then
                                        vCFiscal.DatosDelegacion(1) = "0"
                                        vCFiscal.DatosDelegacion(2) = Traducs.Traducs.Traduc(7325)
                                        vCFiscal.DatosDelegacion(3) = ""
                                        vCFiscal.DatosDelegacion(4) = ""
                                        vCFiscal.DatosDelegacion(5) = ""
                                        vCFiscal.DatosDelegacion(6) = ""
                                        vCFiscal.DatosDelegacion(7) = ""
                                        vCFiscal.DatosDelegacion(8) = ""
                                        vCFiscal.DatosDelegacion(9) = ""
                                        vCFiscal.DatosDelegacion(10) = ""
                                        vCFiscal.DatosDelegacion(11) = ""
                                        vCFiscal.DatosDelegacion(12) = ""
                                        Exit For 'varias delegaciones
                                    ElseIf vIndDeleg = 0 Then
                                        vCFiscal.DatosDelegacion(1) = row_Temp.Delegacion.ToString
                                        vCFiscal.DatosDelegacion(2) = row_Temp.Nombre_Delegacion
                                        vCFiscal.DatosDelegacion(3) = row_Temp.Direccion1_Delegacion
                                        vCFiscal.DatosDelegacion(4) = row_Temp.Direccion2_Delegacion
                                        vCFiscal.DatosDelegacion(5) = row_Temp.CP_Delegacion
                                        vCFiscal.DatosDelegacion(6) = row_Temp.Poblacion_Delegacion
                                        vCFiscal.DatosDelegacion(7) = row_Temp.Provincia_Delegacion
                                        vCFiscal.DatosDelegacion(8) = row_Temp.EMail_Delegacion
                                        vCFiscal.DatosDelegacion(9) = row_Temp.Telefono1_Delegacion
                                        vCFiscal.DatosDelegacion(10) = row_Temp.Telefono2_Delegacion
                                        vCFiscal.DatosDelegacion(11) = row_Temp.TelefonoMovil_Delegacion
                                        vCFiscal.DatosDelegacion(12) = row_Temp.Fax_Delegacion
                                    End If
                                End If
                            Next

                            ' The branch argument is 0 here, since this mode does not split
                            ' invoices by branch.
                            vCFiscal.CargarDesdeAlbaranes(vAdaptadorTempFormPago,
                                        vCli(i), FechaFrasActu, FechaFrasRec, Serie_Fac, Forzar_Decimales_Euro, 0, vFormasPagoArray(k), vNumFraGlobal, vVentaClientes, ParametrosExportacion)

                            ' Grows the four parallel arrays by one slot and records the number,
                            ' series and date the document now holds, together with the customer's
                            ' copy count.
                            vIndice += 1
                            If vIndice = 0 Then
                                ReDim vNumFra(0)
                                ReDim vSerieFac(0)
                                ReDim vFechaFac(0)
                                ReDim vNumCopiasFra(0)
                            Else
                                ReDim Preserve vNumFra(vIndice)
                                ReDim Preserve vSerieFac(vIndice)
                                ReDim Preserve vFechaFac(vIndice)
                                ReDim Preserve vNumCopiasFra(vIndice)
                            End If

                            vNumFra(vIndice) = vCFiscal.RegistroFactura.Num_Factura
                            vSerieFac(vIndice) = vCFiscal.RegistroFactura.Serie
                            vFechaFac(vIndice) = vCFiscal.RegistroFactura.Fecha_Factura
                            vNumCopiasFra(vIndice) = vNumCopias

                            ' Marked as not confirmed before the fiscal check, which runs over the
                            ' complete invoice without writing to the database.
                            vCFiscal.Confirmada = False
                            '***** CONTROL FISCAL, LLAMAMOS AQUI AL COMPLETO DE LA FACTURA ANTES DE GRABAR SIN HACER NADA EN BBDD*****
                            vMsgTmpError = AppSettings.ComprobarControlFiscal(vCFiscal, ParametrosExportacion)
                            ' On a fiscal error the invoice is not saved. Its number is kept for
                            ' the next group, and vIndice steps back so the next invoice
                            ' overwrites this slot.
                            If vMsgTmpError <> "" Then
                                AgregarMensaje("CLIENTE " & vCli(i) & vbCrLf & String.Format("Error de control Fiscal:{0}{1}", vMsgTmpError, vbCrLf) & Traducs.Traducs.Traduc(7311) & vbCrLf & vMsgTmpError)
                                vReutilizarNumFra = True
                                vIndice -= 1
                            ElseIf vCFiscal.Grabar(False, True, True, True) Then
                                ZAdapter.Update(vAdaptadorTempFormPago)

                                Hay_Factura = True 'Marca para que imprima la factura
                            Else
                                ' A failed save adds the document's maintenance errors to the
                                ' messages.
                                AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & vCFiscal.RapportErroresMantenimiento())
                            End If
                        End If
                    Next

                End If

                '// Si se agrupan por delegaciones y codigo cliente cliente
                If Una_Fra_Por_Delegacion AndAlso Not Una_Fra_Por_Albaran Then

                    ' Branch mode collects the distinct branches of the customer's notes the same
                    ' way as payment methods, from rows sorted by branch. Each branch is then
                    ' split by payment method, so branches 1 and 2, with two methods on branch 1,
                    ' give three invoices.
                    Dim vIndDelegaciones As Integer = -1
                    Dim vDelAux As Decimal = -1
                    vDelegacionesArray = Nothing

                    For Each row_Temp In vAdaptadorTempAlb.Select("", "Delegacion")

                        If row_Temp.Delegacion <> vDelAux Then
                            vDelAux = row_Temp.Delegacion
                            vIndDelegaciones += 1
                            If vIndDelegaciones = 0 Then
                                ReDim vDelegacionesArray(0)
                            Else
                                ReDim Preserve vDelegacionesArray(vIndDelegaciones)
                            End If
                            vDelegacionesArray(vIndDelegaciones) = vDelAux
                        End If
                    Next

                    For k = 0 To vIndDelegaciones
                        ' Empties the previous branch's table; the next line takes this branch's
                        ' notes sorted by date, and its payment methods are gathered after that.
                        vAdaptadorTempFraDel.Clear()

                        'Hacemos select para cada delegacion
                        vAdaptadorTempFraDel = CapaUtil.zDatos.CrearTablaEdicion(vAdaptadorTempAlb, "Delegacion = " & vDelegacionesArray(k), "Fecha_Albaran")
                        '-----------------------------------------------------------------

                        Dim vIndFormPago As Integer = -1
                        ' Sentinel for the first comparison, assuming no payment method code is
                        ' -1.
                        Dim FormPagoAux As Decimal = -1
                        vFormasPagoArray = Nothing
                        For Each row_Temp In vAdaptadorTempFraDel.Select("", "Forma_Pago")
                            If row_Temp.Forma_Pago <> FormPagoAux Then
                                FormPagoAux = row_Temp.Forma_Pago
                                vIndFormPago = vIndFormPago + 1
                                If vIndFormPago = 0 Then
                                    ReDim vFormasPagoArray(0)
                                Else
                                    ReDim Preserve vFormasPagoArray(vIndFormPago)
                                End If
                                vFormasPagoArray(vIndFormPago) = FormPagoAux
                            End If
                        Next

                        ' One invoice per branch and payment method pair.
                        For Z = 0 To vIndFormPago
                            vAdaptadorTempFormPago.Clear()
                            vCFiscal.Nuevo()

                            vAdaptadorTempFormPago = CapaUtil.zDatos.CrearTablaEdicion(vAdaptadorTempFraDel, "Forma_Pago = " & vFormasPagoArray(Z), "Fecha_Albaran")

                            '***************************************
                            'Comprobamos el Mínimo a facturar
                            If AplicarMinImpFra AndAlso Minimo_A_Facturar > 0 AndAlso TotalAlbaranes(vAdaptadorTempFormPago) < Minimo_A_Facturar Then
                                AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & Traducs.Traducs.Traduc(7323))
                            Else
                                Dim vMsgTmpError As String

                                ' Every row in this table has the same branch, so the first row's
                                ' branch data is copied and the loop exits at once.
                                For Each row_Temp In vAdaptadorTempFraDel.Select("", "Delegacion")
                                    vCFiscal.DatosDelegacion(1) = row_Temp.Delegacion.ToString
                                    vCFiscal.DatosDelegacion(2) = row_Temp.Nombre_Delegacion
                                    vCFiscal.DatosDelegacion(3) = row_Temp.Direccion1_Delegacion
                                    vCFiscal.DatosDelegacion(4) = row_Temp.Direccion2_Delegacion
                                    vCFiscal.DatosDelegacion(5) = row_Temp.CP_Delegacion
                                    vCFiscal.DatosDelegacion(6) = row_Temp.Poblacion_Delegacion
                                    vCFiscal.DatosDelegacion(7) = row_Temp.Provincia_Delegacion
                                    vCFiscal.DatosDelegacion(8) = row_Temp.EMail_Delegacion
                                    vCFiscal.DatosDelegacion(9) = row_Temp.Telefono1_Delegacion
                                    vCFiscal.DatosDelegacion(10) = row_Temp.Telefono2_Delegacion
                                    vCFiscal.DatosDelegacion(11) = row_Temp.TelefonoMovil_Delegacion
                                    vCFiscal.DatosDelegacion(12) = row_Temp.Fax_Delegacion
                                    Exit For
                                Next

                                '// Asignamos el Numero de Factura
                                If Not vReutilizarNumFra Then
                                    ' Same numbering rule as the payment-method mode: reuse the
                                    ' number after a fiscal failure, otherwise take the next one.
                                    If vNumFraGlobal = 0 Then
                                        vNumFraGlobal = Num_De_Factura
                                    Else
                                        vNumFraGlobal = vNumFraGlobal + 1
                                    End If
                                Else
                                    vReutilizarNumFra = False
                                End If

                                ' Here the branch code is passed, unlike in the other two modes.
                                vCFiscal.CargarDesdeAlbaranes(vAdaptadorTempFormPago,
                                             vCli(i), FechaFrasActu, FechaFrasRec, Serie_Fac, Forzar_Decimales_Euro, vDelegacionesArray(k), vFormasPagoArray(Z), vNumFraGlobal, vVentaClientes, ParametrosExportacion)

                                vIndice += 1
                                If vIndice = 0 Then
                                    ReDim vNumFra(0)
                                    ReDim vSerieFac(0)
                                    ReDim vFechaFac(0)
                                    ReDim vNumCopiasFra(0)
                                Else
                                    ReDim Preserve vNumFra(vIndice)
                                    ReDim Preserve vSerieFac(vIndice)
                                    ReDim Preserve vFechaFac(vIndice)
                                    ReDim Preserve vNumCopiasFra(vIndice)
                                End If

                                vNumFra(vIndice) = vCFiscal.RegistroFactura.Num_Factura
                                vSerieFac(vIndice) = vCFiscal.RegistroFactura.Serie
                                vFechaFac(vIndice) = vCFiscal.RegistroFactura.Fecha_Factura
                                vNumCopiasFra(vIndice) = vNumCopias

                                vCFiscal.Confirmada = False
                                '***** CONTROL FISCAL, LLAMAMOS AQUI AL COMPLETO DE LA FACTURA ANTES DE GRABAR SIN HACER NADA EN BBDD*****
                                vMsgTmpError = AppSettings.ComprobarControlFiscal(vCFiscal, ParametrosExportacion)
                                ' Same outcome handling as the payment-method mode. A fiscal error
                                ' keeps the number and frees the slot, a save writes the note rows
                                ' back, and a failed save reports the document's errors.
                                If vMsgTmpError <> "" Then
                                    AgregarMensaje("CLIENTE " & vCli(i) & vbCrLf & String.Format("Error de control Fiscal:{0}{1}", vMsgTmpError, vbCrLf) & Traducs.Traducs.Traduc(7311) & vbCrLf & vMsgTmpError)
                                    vReutilizarNumFra = True
                                    vIndice -= 1
                                ElseIf vCFiscal.Grabar(False, True, True, True) Then
                                    ZAdapter.Update(vAdaptadorTempFormPago)

                                    Hay_Factura = True 'Marca para que imprima la factura
                                Else
                                    AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & vCFiscal.RapportErroresMantenimiento())
                                End If
                            End If
                        Next

                    Next

                End If

                ' Per-note mode gives one invoice for each distinct note number. The payment
                ' method comes from the first row with that number, so here vFormasPagoArray runs
                ' in parallel with vNumAlbarCif instead of holding distinct methods.
                If Una_Fra_Por_Albaran Then

                    Dim vInd As Integer = -1
                    Dim vNumAlbAux As Decimal = -1
                    vNumAlbarCif = Nothing
                    vFormasPagoArray = Nothing

                    ' Sorted by note number so that a change from the previous value marks a new
                    ' note, the same detection used for payment methods.
                    For Each row_Temp In vAdaptadorTempAlb.Select("", "Num_Albaran")

                        If row_Temp.Num_Albaran <> vNumAlbAux Then
                            vNumAlbAux = row_Temp.Num_Albaran
                            vInd = vInd + 1
                            If vInd = 0 Then
                                ReDim vNumAlbarCif(0)
                                ReDim vFormasPagoArray(0)
                            Else
                                ReDim Preserve vNumAlbarCif(vInd)
                                ReDim Preserve vFormasPagoArray(vInd)
                            End If
                            vNumAlbarCif(vInd) = vNumAlbAux
                            vFormasPagoArray(vInd) = row_Temp.Forma_Pago
                        End If
                    Next

                    For k = 0 To vInd
                        vAdaptadorTempAlbaran.Clear()
                        vCFiscal.Nuevo()

                        ' The rows of one note number among this customer's notes, sorted by date.
                        vAdaptadorTempAlbaran = CapaUtil.zDatos.CrearTablaEdicion(vAdaptadorTempAlb, "Num_Albaran = " & vNumAlbarCif(k), "Fecha_Albaran")

                        '***************************************
                        'Comprobamos el Mínimo a facturar
                        If AplicarMinImpFra AndAlso Minimo_A_Facturar > 0 AndAlso TotalAlbaranes(vAdaptadorTempAlbaran) < Minimo_A_Facturar Then
                            AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & Traducs.Traducs.Traduc(7323))
                        Else
                            Dim vMsgTmpError As String

                            ' The note's first row supplies the branch data.
                            For Each row_Temp In vAdaptadorTempAlbaran.Select("", "Delegacion")
                                vCFiscal.DatosDelegacion(1) = row_Temp.Delegacion.ToString
                                vCFiscal.DatosDelegacion(2) = row_Temp.Nombre_Delegacion
                                vCFiscal.DatosDelegacion(3) = row_Temp.Direccion1_Delegacion
                                vCFiscal.DatosDelegacion(4) = row_Temp.Direccion2_Delegacion
                                vCFiscal.DatosDelegacion(5) = row_Temp.CP_Delegacion
                                vCFiscal.DatosDelegacion(6) = row_Temp.Poblacion_Delegacion
                                vCFiscal.DatosDelegacion(7) = row_Temp.Provincia_Delegacion
                                vCFiscal.DatosDelegacion(8) = row_Temp.EMail_Delegacion
                                vCFiscal.DatosDelegacion(9) = row_Temp.Telefono1_Delegacion
                                vCFiscal.DatosDelegacion(10) = row_Temp.Telefono2_Delegacion
                                vCFiscal.DatosDelegacion(11) = row_Temp.TelefonoMovil_Delegacion
                                vCFiscal.DatosDelegacion(12) = row_Temp.Fax_Delegacion
                                Exit For
                            Next

                            If Not vReutilizarNumFra Then
                                If vNumFraGlobal = 0 Then
                                    vNumFraGlobal = Num_De_Factura
                                Else
                                    vNumFraGlobal = vNumFraGlobal + 1
                                End If
                            Else
                                vReutilizarNumFra = False
                            End If

                            ' The branch argument is 0, as in the payment-method mode; the payment
                            ' method is the one recorded for this note.
                            vCFiscal.CargarDesdeAlbaranes(vAdaptadorTempAlbaran,
                                         vCli(i), FechaFrasActu, FechaFrasRec, Serie_Fac, Forzar_Decimales_Euro, 0, vFormasPagoArray(k), vNumFraGlobal, vVentaClientes, ParametrosExportacion)

                            vIndice += 1
                            If vIndice = 0 Then
                                ReDim vNumFra(0)
                                ReDim vSerieFac(0)
                                ReDim vFechaFac(0)
                                ReDim vNumCopiasFra(0)
                            Else
                                ReDim Preserve vNumFra(vIndice)
                                ReDim Preserve vSerieFac(vIndice)
                                ReDim Preserve vFechaFac(vIndice)
                                ReDim Preserve vNumCopiasFra(vIndice)
                            End If

                            vNumFra(vIndice) = vCFiscal.RegistroFactura.Num_Factura
                            vSerieFac(vIndice) = vCFiscal.RegistroFactura.Serie
                            vFechaFac(vIndice) = vCFiscal.RegistroFactura.Fecha_Factura
                            vNumCopiasFra(vIndice) = vNumCopias

                            vCFiscal.Confirmada = False
                            '***** CONTROL FISCAL, LLAMAMOS AQUI AL COMPLETO DE LA FACTURA ANTES DE GRABAR SIN HACER NADA EN BBDD*****
                            vMsgTmpError = AppSettings.ComprobarControlFiscal(vCFiscal, ParametrosExportacion)
                            If vMsgTmpError <> "" Then
                                AgregarMensaje(String.Format("CLIENTE " & vCli(i) & vbCrLf & "Error de control Fiscal:{0}{1}", vMsgTmpError, vbCrLf) & Traducs.Traducs.Traduc(7311) & vbCrLf & vMsgTmpError)
                                vReutilizarNumFra = True
                                vIndice -= 1
                            ElseIf vCFiscal.Grabar(False, True, True, True) Then
                                ' The edited rows of this note are written back only after its
                                ' invoice has been saved.
                                ZAdapter.Update(vAdaptadorTempAlbaran)

                                Hay_Factura = True 'Marca para que imprima la factura
                            Else
                                AgregarMensaje(Traducs.Traducs.Traduc(7310) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7311) & vbCrLf & vCFiscal.RapportErroresMantenimiento())
                            End If
                        End If
                    Next

                End If

                ' Clears the lock and saves the customer. This runs whether or not the customer's
                ' invoices succeeded, unless a Continue For above skipped it.
                vVentaClientes.EstablecerBloqueo(CustomerMaintenance.AccionBloqueo.Nada) 'Desbloqueamos aunque hay error
                If vVentaClientes.Grabar(False, True, True, True) = False Then
                    AgregarMensaje(Traducs.Traducs.Traduc(7330) & vCli(i) & vbCrLf & Traducs.Traducs.Traduc(7331))
                End If

            End Using
        Next

        ' A separate document object reads each saved invoice back by series and number for
        ' printing or PDF.
        Dim vFactura As New NativeInvoiceDocument(True, True)
        Dim vInforme As String = ""
        Dim vErrorInforme As String = ""

        ' Printing needs a printer: without printer settings, Imprimir_Factura becomes False even
        ' when printing was requested.
        Imprimir_Factura = Imprimir_Factura And Impresora_PorDefecto IsNot Nothing
        If Imprimir_Factura Or Enviar_Email_Factura Then
            ' The report file is chosen from the invoice series and the Verifactu flag. When none
            ' is found, no invoice is printed or sent, and a single message says so.
            vInforme = SeriesChecker.ObtenerArchivoInforme(Serie_Fac, SeriesChecker.TipoDoc.Facturas, Verifactu)

            If vInforme = "" Then
                AgregarMensaje(Traducs.Traducs.Traduc(7333) & vbCrLf & Traducs.Traducs.Traduc(7334))
            Else
                Dim uConfigImpresora As CapaUtil.zClsImpresion.ConfiguracionImpresora = Nothing
                If Imprimir_Factura Then
                    uConfigImpresora = New CapaUtil.zClsImpresion.ConfiguracionImpresora(Impresora_PorDefecto)
                End If

                ' Walks the slots filled above; with vIndice at -1 nothing runs. An invoice that
                ' cannot be read back is skipped without a message.
                For i = 0 To vIndice
                    If vFactura.Leer(vSerieFac(i), vNumFra(i)) Then 'buscamos los datos de la factura

                        'muestra facturas
                        If Imprimir_Factura Then
                            ' Prints the customer's number of copies; errors come back through
                            ' vErrorInforme.
                            vFactura.ImprimirInforme(vInforme, CInt(vNumCopiasFra(i)), uConfigImpresora, vErrorInforme)
                            If vErrorInforme <> "" Then
                                AgregarMensaje(Traducs.Traducs.Traduc(7333) & vbCrLf & vErrorInforme)
                            End If
                        End If

                        If Enviar_Email_Factura Then
                            ' The PDF step returns its error text, which is "" when it succeeded.
                            vErrorInforme = vFactura.InformePDF(vInforme)
                            If vErrorInforme <> "" Then
                                AgregarMensaje(Traducs.Traducs.Traduc(20540) & " " & vbCrLf & vErrorInforme)
                            End If
                        End If
                    End If
                Next
            End If
        End If

        ' Hands the last number used back through the ByRef argument: 100 in and three saved
        ' invoices give 102. When no number was drawn, the caller's value is left as it was.
        If vNumFraGlobal > 0 Then
            Num_De_Factura = vNumFraGlobal
        End If

        ' Logs the messages and releases the locks before the combined text is returned.
        ProcesarMensajes()

        Return MensajeErrorDatos
    End Function


    ' The series this run works on (the ones EliminarTemporales cleaned), whose pending notes
    ' BuscarErroresDatos checks.
    Private SeriesRevisadas As New List(Of String)

    ''' <summary>
    ''' Starts a run: the messages and locks of an earlier run are dropped.
    ''' </summary>
    Private Sub EliminarTemporales()
        ' Starts a fresh message list. Each lock still held from an earlier run is disposed before
        ' the list is replaced, and the series checked last time are forgotten.
        MensajesUsuario = New List(Of String)
        If RegistrosBloqueados IsNot Nothing Then
            For Each Bloqueo As CapaUtil.zClsBloqueo In RegistrosBloqueados
                Bloqueo.Dispose()
            Next
        End If
        RegistrosBloqueados = New List(Of CapaUtil.zClsBloqueo)
        SeriesRevisadas.Clear()
    End Sub

    ''' <summary>
    ''' Drops what an interrupted earlier run left of the notes of Serie (as delivery-note series
    ''' or as invoice series): notes marked invoiced whose invoice was never saved go back to
    ''' pending, so this run invoices them again.
    ''' </summary>
    Private Sub EliminarTemporales(ByVal Serie As String)
        ' Blank series are ignored, so an empty Serie_Fac neither resets notes nor joins the
        ' checked series.
        If String.IsNullOrWhiteSpace(Serie) Then Return
        Serie = Serie.Trim().ToUpper()
        ' Each series is stored once, trimmed and upper-cased, so "a " and "A" count as the same
        ' series.
        If Not SeriesRevisadas.Contains(Serie) Then SeriesRevisadas.Add(Serie)
        Dim Ta As New CapaUtil.zTableAdapter
        ' Resets notes that are marked invoiced, have this series as note series or invoice
        ' series, and have no invoice header with that invoice series and number. Their invoice
        ' number, series and date are cleared so they count as pending again. The series is passed
        ' as a parameter, not pasted into the text.
        Ta.EjecutarEscalarConParametros(
            "UPDATE AlbaranesVenta_Cabecera SET Facturado = 0, Numero_Factura = 0, Serie_Factura = '', Fecha_Factura = NULL" &
            " WHERE (Serie = @Serie OR Serie_Factura = @Serie) AND Facturado = 1" &
            " AND NOT EXISTS (SELECT 1 FROM FacturasVenta_Cabecera F WHERE F.Serie = AlbaranesVenta_Cabecera.Serie_Factura AND F.Num_Factura = AlbaranesVenta_Cabecera.Numero_Factura)",
            New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)})
    End Sub

    ''' <summary>The same for every series of the notes of a caller's table.</summary>
    Private Sub EliminarTemporales(ByVal Albaranes As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable)
        ' Nothing to do without a caller table.
        If Albaranes Is Nothing Then Return
        For Each Albaran As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In Albaranes.Select()
            ' A note with a null Serie is skipped. A series that repeats is reset each time it
            ' appears but recorded only once.
            If Not Albaran.IsNull("Serie") Then EliminarTemporales(Albaran.Serie)
        Next
    End Sub

    ''' <summary>The same for every series of a list of series.</summary>
    Private Sub EliminarTemporales(ByVal Series As CapaDatos.DsSeries.SeriesDataTable)
        ' Nothing to do without a series list.
        If Series Is Nothing Then Return
        For Each Fila As CapaDatos.DsSeries.SeriesRow In Series.Select()
            EliminarTemporales(Fila.Serie)
        Next
    End Sub

    ''' <summary>
    ''' The data errors that stop the run ("" when there is none): pending notes of the run's
    ''' series whose customer does not exist.
    ''' </summary>
    Private Function BuscarErroresDatos() As String
        Dim Errores As New System.Text.StringBuilder
        Dim Ta As New CapaUtil.zTableAdapter
        ' Runs one query per series recorded by the cleanup calls. It reports only pending notes,
        ' counting a null Facturado as pending, whose customer code has no row in Clientes.
        For Each Serie As String In SeriesRevisadas
            Dim Tabla As New DataTable
            Ta.FillRawconParametros(Tabla,
                "SELECT A.Serie, A.Num_Albaran, A.Codigo_Cliente FROM AlbaranesVenta_Cabecera A" &
                " WHERE A.Serie = @Serie AND ISNULL(A.Facturado, 0) = 0" &
                " AND NOT EXISTS (SELECT 1 FROM Clientes C WHERE C.Codigo = A.Codigo_Cliente)",
                True, True, New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)})
            For Each Fila As DataRow In Tabla.Rows
                ' One line per note, such as "A/12: text 77", with the translated text in the
                ' middle; AppendLine ends each entry with a line break.
                Errores.AppendLine(String.Format("{0}/{1}: {2} {3}", Fila("Serie"), Fila("Num_Albaran"), Traducs.Traducs.Traduc(1038), Fila("Codigo_Cliente")))
            Next
        Next
        ' Trim drops the final line break, so a run with no errors yields "", which the caller
        ' tests for.
        Return Errores.ToString().Trim()
    End Function

    ''' <summary>
    ''' The amount of a group of notes (their Total_Albaran), checked against the customer's
    ''' minimum to invoice.
    ''' </summary>
    Private Function TotalAlbaranes(ByVal Albaranes As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable) As Decimal
        ' Sums the note totals of a group, counting null totals as 0; an empty group gives 0.
        Dim Total As Decimal = 0
        For Each Albaran As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In Albaranes.Select()
            If Not Albaran.IsNull("Total_Albaran") Then Total += Albaran.Total_Albaran
        Next
        Return Total
    End Function

    ''' <summary>
    ''' Ends the run: its messages go to the application's log (the caller gets them in the
    ''' returned text) and the locks it held are released.
    ''' </summary>
    Private Sub ProcesarMensajes()
        ' Each message is written to the log separately, in the order it was added.
        If MensajesUsuario IsNot Nothing Then
            For Each Mensaje As String In MensajesUsuario
                EventLogger.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 0, 0, 0, "")
            Next
        End If
        ' Locks are disposed and the list is emptied; the list object itself is kept for the next
        ' run.
        If RegistrosBloqueados IsNot Nothing Then
            For Each Bloqueo As CapaUtil.zClsBloqueo In RegistrosBloqueados
                Bloqueo.Dispose()
            Next
            RegistrosBloqueados.Clear()
        End If
    End Sub

End Class
