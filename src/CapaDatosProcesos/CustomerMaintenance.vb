' Maintains a customer record on top of CapaUtil.zMantenimiento. The constructor links a customer
' header table and, by flag, up to four line tables by index. The overridden hooks type the header
' row into CustomerRow, remember the entry cards after a read, validate one header column at a
' time and fill a new record's defaults. Both validators and the defaults read and write
' CustomerRow rather than the row they are handed, so it must be set before any of them runs.
' Validation reports through errorMessage, through ActivaError inside PuedoValidar groups, or by
' rewriting the field, and for the five entry-card slots it raises BeforeChange so a handler can
' accept or undo a change. The shared functions answer one-off questions about a customer, its
' points history and its wristband straight from the database, with no maintenance instance.
Partial Public Class CustomerMaintenance
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' Typed view of the current header row, assigned in EnlaceTipadoCabecera. Every validator and
    ''' ValoresInicialesCabecera reads and writes through it, so a check on one column can see and
    ''' change the other columns of the same row.
    ''' </summary>
    Public CustomerRow As CapaDatos.DsClientes.ClientesRow

    ' Simplified entry skips the lookups of payment form, sales rep, zone and tax code.
    Public isSimplifiedEntry As Boolean
    ' Groups of customer data the screen shows; a group left off gets its dates cleared on a new
    ' customer.
    Public enableEmployeeOptions As Boolean
    ''' <summary>
    ''' When False, ValoresInicialesCabecera clears much more than the shipping address. Credit
    ''' availability, the sales block and all four holiday periods are reset too, and their dates go
    ''' to the minimum date that the validators read as not set.
    ''' </summary>
    Public enableShippingData As Boolean
    ''' <summary>
    ''' When False, a new customer starts with Recargo_Equiv off.
    ''' </summary>
    Public enableEquivalenceSurcharge As Boolean
    ''' <summary>
    ''' When False, a new customer's pending, maximum and collected credit amounts and its credit
    ''' warnings start at zero.
    ''' </summary>
    Public enableCreditData As Boolean
    ''' <summary>
    ''' When False, a new customer's bank and SEPA fields start blank, at zero or at the minimum
    ''' date. In the basic edition the last block of ValoresInicialesCabecera clears most of them
    ''' again, whatever this flag says.
    ''' </summary>
    Public enableBankData As Boolean
    ''' <summary>
    ''' When False, a new customer starts with Emitir_Fra_Por_Empleado off.
    ''' </summary>
    Public enableInvoiceByEmployee As Boolean
    ''' <summary>
    ''' When False, a new customer starts with Aplicar_Ofertas_En_TPV off.
    ''' </summary>
    Public enableTpvOffers As Boolean
    ''' <summary>
    ''' Set to True at the start of ValoresInicialesCabecera; nothing in this class sets it back to
    ''' False.
    ''' </summary>
    Public defaultsApplied As Boolean

    ' Entry cards as read from disk, and the card change still to be confirmed for each slot.
    Public previousEntryCard1 As Decimal
    ''' <summary>
    ''' Each previousEntryCardN holds the slot's value as read by DespuesLeerDisco or as last
    ''' accepted by ValidateCustomerColumn. A value of 0 means the slot was empty, and a change made
    ''' from an empty slot is never guarded.
    ''' </summary>
    Public previousEntryCard2 As Decimal
    Public previousEntryCard3 As Decimal
    Public previousEntryCard4 As Decimal
    Public previousEntryCard5 As Decimal
    ''' <summary>
    ''' A pendingEntryCardN that is not Nothing makes the next change of a nonzero slot ask
    ''' BeforeChange. Within this class these fields are only ever cleared, after an allowed change,
    ''' so they must be set from outside it for the question to be asked.
    ''' </summary>
    Public pendingEntryCard1 As Object
    Public pendingEntryCard2 As Object
    Public pendingEntryCard3 As Object
    Public pendingEntryCard4 As Object
    Public pendingEntryCard5 As Object

    ''' <summary>
    ''' Handlers answer through the ByRef flag, which starts False. With no handler, or with one
    ''' that leaves the flag False, the card change is undone.
    ''' </summary>
    Public Event BeforeChange(ByRef allowChange As Boolean)

    ' Set by the customer screen: start a new record when it is shown, allow new records, and
    ' give a new record the next free code.
    Public AutoNuevoenVisto As Boolean
    Public PermitirAltas As Boolean
    Public Autonumerico As Boolean

    ''' <summary>
    ''' Line tables: 1 employees, 2 agreed article prices, 3 branches, 4 contact people. Each flag
    ''' links its table; the last one starts in simplified entry.
    ''' </summary>
    Public Sub New(ByVal ConEmpleados As Boolean, ByVal ConPreciosPactados As Boolean, ByVal ConDelegaciones As Boolean,
                   ByVal ConPersonasContacto As Boolean, ByVal AltaSimplificada As Boolean)
        MyBase.New(0)
        ' The header is linked before the line tables. Each line table's index is the one Lin
        ' later takes, so ObtenerDelegacion depends on the branches staying at index 3.
        EnlaceCabecera(New CapaDatos.DsClientes.ClientesDataTable)
        If ConEmpleados Then EnlaceLineas(1, New CapaDatos.DsClientes.Cliente_EmpleadosDataTable)
        If ConPreciosPactados Then EnlaceLineas(2, New CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable)
        If ConDelegaciones Then EnlaceLineas(3, New CapaDatos.DsClientes.Clientes_DelegacionesDataTable)
        If ConPersonasContacto Then EnlaceLineas(4, New CapaDatos.DsClientes.Clientes_PersonasContactoDataTable)
        ' The constructor only sets the starting value. ValidateCustomerColumn and
        ' ValoresInicialesCabecera read the public field on every call, so changing it later
        ' changes which checks and defaults apply.
        isSimplifiedEntry = AltaSimplificada
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' The untyped row is narrowed to the customers row type by implicit conversion, which
        ' throws InvalidCastException at run time if the header row is not a ClientesRow.
        CustomerRow = dr
    End Sub

    Protected Overrides Sub ValidarCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow, ByRef ValorPropuesto As Object, ByRef cadError As String)
        ' Both validators receive every column, and each picks its own checks by column name. The
        ' customer checks run first, so any field they rewrite is already in the row when the
        ' shipping and date checks run.
        ValidateCustomerColumn(dc, dr, ValorPropuesto, cadError)
        ValidateShippingAndHolidayDates(dc, dr, ValorPropuesto, cadError)
    End Sub

    Protected Overrides Sub DespuesLeerDisco()
        ' When no record was read, the previous cards keep whatever an earlier read left in them.
        If Not HayDatos() Then Return
        ' Example: slot 1 read as 120 stores 120 here, and a later edit to 130 is compared against
        ' it in ValidateCustomerColumn.
        previousEntryCard1 = CustomerRow.Ficha_Entrada1
        previousEntryCard2 = CustomerRow.Ficha_Entrada2
        previousEntryCard3 = CustomerRow.Ficha_Entrada3
        previousEntryCard4 = CustomerRow.Ficha_Entrada4
        previousEntryCard5 = CustomerRow.Ficha_Entrada5
    End Sub

    ''' <summary>
    ''' Runs the checks for the column being validated, taking the values from CustomerRow. A
    ''' failure either puts translated text in errorMessage or goes through ActivaError inside a
    ''' PuedoValidar group. Some columns are rewritten instead of being rejected.
    ''' </summary>
    Public Sub ValidateCustomerColumn(ByRef column As DataColumn, ByRef row As DataRow, ByRef value As Object, ByRef errorMessage As String)

        ' In simplified entry none of the checks in this block run: not the code lookups, and not
        ' the payment-day or tariff ranges either.
        If isSimplifiedEntry = False Then
            If column.ColumnName = "Forma_Pago" Then
                ' Each lookup builds a fresh reader and takes Leer returning False to mean the
                ' code does not exist. Representative, zone and tax code below follow the same
                ' pattern.
                If (New PaymentFormNames).Leer(CustomerRow.Forma_Pago) = False AndAlso isSimplifiedEntry = False Then errorMessage = Traducs.Traducs.Traduc(4542)
            End If

            If column.ColumnName = "Dia_Pago1" Then
                ' Days 0 to 31 pass; for example, 32 or -1 set the error. The second payment day
                ' below has the same range.
                If CustomerRow.Dia_Pago1 < 0 Or CustomerRow.Dia_Pago1 > 31 Then errorMessage = Traducs.Traducs.Traduc(6484)
            End If

            If column.ColumnName = "Dia_Pago2" Then
                If CustomerRow.Dia_Pago2 < 0 Or CustomerRow.Dia_Pago2 > 31 Then errorMessage = Traducs.Traducs.Traduc(6484)
            End If

            If column.ColumnName = "Representante" Then
                If (New CommissionCalculator(False, False)).Leer(CustomerRow.Representante) = False Then errorMessage = Traducs.Traducs.Traduc(6481)
            End If

            If column.ColumnName = "Zona" Then
                If (New ZoneReader).Leer(CustomerRow.Zona) = False Then errorMessage = Traducs.Traducs.Traduc(6479)
            End If

            If column.ColumnName = "Codigo_Iva" Then
                If (New TaxCalculator).Leer(CustomerRow.Codigo_Iva) = False AndAlso isSimplifiedEntry = False Then errorMessage = String.Format(Traducs.Traducs.Traduc(6477), AppState.GeneralParams.Nombre_Impuesto_Corto)
            End If

            If column.ColumnName = "Tarifa_Cliente" Then
                ' Tariff numbers start at 1, so 0 is rejected here. ValoresInicialesCabecera
                ' writes 0 to this field when full management is off.
                If CustomerRow.Tarifa_Cliente < 1 Then errorMessage = Traducs.Traducs.Traduc(3666)
            End If
        End If

        If column.ColumnName = "Serie_Venta_Tpv" Then
            ' An empty series means none and passes, while a non-empty one must be found by Leer.
            ' The same rule holds for the second and third series below.
            If CustomerRow.Serie_Venta_Tpv <> "" Then
                If (New SeriesChecker).Leer(CustomerRow.Serie_Venta_Tpv) = False Then errorMessage = Traducs.Traducs.Traduc(6486)
            End If
        End If

        If column.ColumnName = "Serie_Venta_Tpv2" Then
            If CustomerRow.Serie_Venta_Tpv2 <> "" Then
                If (New SeriesChecker).Leer(CustomerRow.Serie_Venta_Tpv2) = False Then errorMessage = Traducs.Traducs.Traduc(6486)
            End If
        End If

        If column.ColumnName = "Serie_Venta_Tpv3" Then
            If CustomerRow.Serie_Venta_Tpv3 <> "" Then
                If (New SeriesChecker).Leer(CustomerRow.Serie_Venta_Tpv3) = False Then errorMessage = Traducs.Traducs.Traduc(6486)
            End If
        End If

        ' A payer code below 1 is replaced with the customer's own code, so the field never stays
        ' at zero or below after this check. The customer's own code is accepted without a lookup,
        ' and any other code must be found by Leer. A new record's initial values run before its
        ' code is set: they leave the payer as they write it.
        If column.ColumnName = "ClienteDePago_EnTicketsPendientes" AndAlso Not CustomerRow.IsNull("Codigo") Then
            ' Example: on customer 57, a payer of 0 becomes 57, a payer of 57 passes with no
            ' lookup, and a payer of 60 must exist as a customer.
            If CustomerRow.ClienteDePago_EnTicketsPendientes < 1 Then
                CustomerRow.ClienteDePago_EnTicketsPendientes = CustomerRow.Codigo
            Else
                If CustomerRow.ClienteDePago_EnTicketsPendientes <> CustomerRow.Codigo Then
                    ' The lookup uses a new maintenance with no line tables, so the row being
                    ' edited and this instance's entry-card state are left as they are.
                    If (New CustomerMaintenance(False, False, False, False, False)).Leer(CustomerRow.ClienteDePago_EnTicketsPendientes) = False Then
                        errorMessage = Traducs.Traducs.Traduc(6462)
                    End If
                End If
            End If
        End If

        If column.ColumnName = "Ruta_Foto" Then
            If CustomerRow.Ruta_Foto.Trim <> "" Then
                If CustomerRow.Ruta_Foto.StartsWith("@") = False AndAlso CustomerRow.Ruta_Foto.StartsWith("#") = False Then errorMessage = Traducs.Traducs.Traduc(5813)
            End If
        End If

        If column.ColumnName = "Ficha_Entrada1" Then
            Dim auxValidator As New AuxiliaryValidator
            ' Example for slot 1, read as 120 and changed to 130 with pendingEntryCard1 set:
            ' BeforeChange is raised. If allowed, the pending value is cleared and 130 becomes the
            ' previous card; if refused, the field goes back to 120. With nothing pending, the
            ' change is accepted and 130 is stored at once.
            If CustomerRow.Ficha_Entrada1 <> previousEntryCard1 Then
                ' A slot that was 0 takes any new card with no question, and its previous value
                ' stays 0. Later changes of that slot are therefore not guarded until a read
                ' stores a nonzero card.
                If previousEntryCard1 <> 0 Then
                    If pendingEntryCard1 IsNot Nothing Then
                        Dim allowChange As Boolean
                        RaiseEvent BeforeChange(allowChange)
                        If allowChange Then
                            pendingEntryCard1 = Nothing
                        Else
                            ' After the field is restored, the line below copies the restored
                            ' value back into previousEntryCard1, so it stays at the old card.
                            CustomerRow.Ficha_Entrada1 = previousEntryCard1
                        End If
                    End If
                    previousEntryCard1 = CustomerRow.Ficha_Entrada1
                End If
            End If
        End If

        If column.ColumnName = "Ficha_Entrada2" Then
            Dim auxValidator As New AuxiliaryValidator
            ' Same rule as slot 1, using previousEntryCard2 and pendingEntryCard2.
            If CustomerRow.Ficha_Entrada2 <> previousEntryCard2 Then
                If previousEntryCard2 <> 0 Then
                    If pendingEntryCard2 IsNot Nothing Then
                        Dim allowChange As Boolean
                        RaiseEvent BeforeChange(allowChange)
                        If allowChange Then
                            pendingEntryCard2 = Nothing
                        Else
                            CustomerRow.Ficha_Entrada2 = previousEntryCard2
                        End If
                    End If
                    previousEntryCard2 = CustomerRow.Ficha_Entrada2
                End If
            End If
        End If

        If column.ColumnName = "Ficha_Entrada3" Then
            Dim auxValidator As New AuxiliaryValidator
            ' Same rule as slot 1, for the third slot.
            If CustomerRow.Ficha_Entrada3 <> previousEntryCard3 Then
                If previousEntryCard3 <> 0 Then
                    If pendingEntryCard3 IsNot Nothing Then
                        Dim allowChange As Boolean
                        RaiseEvent BeforeChange(allowChange)
                        If allowChange Then
                            pendingEntryCard3 = Nothing
                        Else
                            CustomerRow.Ficha_Entrada3 = previousEntryCard3
                        End If
                    End If
                    previousEntryCard3 = CustomerRow.Ficha_Entrada3
                End If
            End If
        End If

        If column.ColumnName = "Ficha_Entrada4" Then
            Dim auxValidator As New AuxiliaryValidator
            ' Same rule as slot 1, for the fourth slot.
            If CustomerRow.Ficha_Entrada4 <> previousEntryCard4 Then
                If previousEntryCard4 <> 0 Then
                    If pendingEntryCard4 IsNot Nothing Then
                        Dim allowChange As Boolean
                        RaiseEvent BeforeChange(allowChange)
                        If allowChange Then
                            pendingEntryCard4 = Nothing
                        Else
                            CustomerRow.Ficha_Entrada4 = previousEntryCard4
                        End If
                    End If
                    previousEntryCard4 = CustomerRow.Ficha_Entrada4
                End If
            End If
        End If

        If column.ColumnName = "Ficha_Entrada5" Then
            Dim auxValidator As New AuxiliaryValidator
            ' Same rule as slot 1, for the fifth slot. The duplicate check below then runs after a
            ' change to any of the five slots.
            If CustomerRow.Ficha_Entrada5 <> previousEntryCard5 Then
                If previousEntryCard5 <> 0 Then
                    If pendingEntryCard5 IsNot Nothing Then
                        Dim allowChange As Boolean
                        RaiseEvent BeforeChange(allowChange)
                        If allowChange Then
                            pendingEntryCard5 = Nothing
                        Else
                            CustomerRow.Ficha_Entrada5 = previousEntryCard5
                        End If
                    End If
                    previousEntryCard5 = CustomerRow.Ficha_Entrada5
                End If
            End If
        End If

        ' After the per-slot handling, all five slots are compared so that no nonzero card appears
        ' in two of them.
        If column.ColumnName = "Ficha_Entrada1" Or column.ColumnName = "Ficha_Entrada2" Or column.ColumnName = "Ficha_Entrada3" _
            Or column.ColumnName = "Ficha_Entrada4" Or column.ColumnName = "Ficha_Entrada5" Then
            Dim pidoValidar As New Dictionary(Of Integer, Decimal)
            Dim i As Integer = 0
            For x As Integer = 1 To 5
                ' Slots for which PuedoValidar returns False are left out of the comparison
                ' altogether.
                If PuedoValidar(CustomerRow, Traducs.Traducs.Traduc(6464), "Ficha_Entrada" & x) = False Then
                    Continue For
                End If
                Dim va As Decimal = CustomerRow("Ficha_Entrada" & x)

                ' The dictionary keys only count distinct values; the search is by value. Example:
                ' cards 5, 0, 5, 0, 0 keep 5 and 0 and raise the error at the third slot, while
                ' repeated zeros are never an error.
                If Not pidoValidar.ContainsValue(va) Then
                    pidoValidar.Add(i, va)
                    i += 1
                Else
                    If va <> 0 Then
                        ActivaError("")
                    End If
                End If
            Next
        End If

        ' Each pair is a day (odd column, up to 31) and a month (even column, up to 12). Both at 0
        ' means no reminder and passes; once either is above 0, neither may be 0 or out of range.
        ' Example: day 15 with month 0 errs, day 15 with month 6 passes, and day 32 with month 6
        ' errs.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6467), "Recordatorio_DiaMes1", "Recordatorio_DiaMes2") = True Then
            Dim activarError As Boolean = False
            If CustomerRow.Recordatorio_DiaMes1 > 0 OrElse CustomerRow.Recordatorio_DiaMes2 > 0 Then
                If CustomerRow.Recordatorio_DiaMes1 > 31 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes2 > 12 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes1 = 0 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes2 = 0 Then
                    activarError = True
                End If
                If activarError Then
                    ActivaError("")
                End If
            End If

        End If

        ' Same day-and-month rule for the second pair, columns 3 and 4.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6467), "Recordatorio_DiaMes3", "Recordatorio_DiaMes4") = True Then
            Dim activarError As Boolean = False
            If CustomerRow.Recordatorio_DiaMes3 > 0 OrElse CustomerRow.Recordatorio_DiaMes4 > 0 Then
                If CustomerRow.Recordatorio_DiaMes3 > 31 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes4 > 12 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes3 = 0 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes4 = 0 Then
                    activarError = True
                End If
                If activarError Then
                    ActivaError("")
                End If
            End If

        End If

        ' Same day-and-month rule for the third pair, columns 5 and 6.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6467), "Recordatorio_DiaMes5", "Recordatorio_DiaMes6") = True Then
            Dim activarError As Boolean = False
            If CustomerRow.Recordatorio_DiaMes5 > 0 OrElse CustomerRow.Recordatorio_DiaMes6 > 0 Then
                If CustomerRow.Recordatorio_DiaMes5 > 31 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes6 > 12 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes5 = 0 Then
                    activarError = True
                End If
                If CustomerRow.Recordatorio_DiaMes6 = 0 Then
                    activarError = True
                End If
                If activarError Then
                    ActivaError("")
                End If
            End If

        End If

        ' A single-day reminder only errs above 31, and 0 means none. Unlike the day-and-month
        ' pairs, it reports through errorMessage, not ActivaError. Days 2 and 3 below follow the
        ' same rule.
        If column.ColumnName = "Recordatorio_Dia1" Then
            If CustomerRow.Recordatorio_Dia1 > 0 Then
                If CustomerRow.Recordatorio_Dia1 > 31 Then
                    errorMessage = Traducs.Traducs.Traduc(6472)
                End If
            End If
        End If

        If column.ColumnName = "Recordatorio_Dia2" Then
            If CustomerRow.Recordatorio_Dia2 > 0 Then
                If CustomerRow.Recordatorio_Dia2 > 31 Then
                    errorMessage = Traducs.Traducs.Traduc(6472)
                End If
            End If
        End If

        If column.ColumnName = "Recordatorio_Dia3" Then
            If CustomerRow.Recordatorio_Dia3 > 0 Then
                If CustomerRow.Recordatorio_Dia3 > 31 Then
                    errorMessage = Traducs.Traducs.Traduc(6472)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Blank shipping fields are filled from the matching main-address fields, and then the
    ''' sales-block and holiday date ranges are checked. The minimum date from CapaUtil.zSQL is treated
    ''' throughout as not set.
    ''' </summary>
    Public Sub ValidateShippingAndHolidayDates(ByRef column As DataColumn, ByRef row As DataRow, ByRef value As Object, ByRef errorMessage As String)

        ' Each shipping field that is blank or only spaces takes the matching main-address value
        ' when it is validated; a non-blank value is kept. Example: a blank shipping address with
        ' main address "Mayor 3" becomes "Mayor 3".
        If column.ColumnName = "Direccion1_Envio" Then
            If CustomerRow.Direccion1_Envio.Trim = "" Then
                CustomerRow.Direccion1_Envio = CustomerRow.Direccion
            End If
        End If

        If column.ColumnName = "Direccion2_Envio" Then
            If CustomerRow.Direccion2_Envio.Trim = "" Then
                CustomerRow.Direccion2_Envio = CustomerRow.Direccion2
            End If
        End If

        ' A non-empty shipping postal code is looked up. When found, it overwrites the shipping
        ' town and province; when not found, nothing changes and no error is set. An empty code is
        ' copied from the main postal code, with no lookup in this pass. This test does not trim,
        ' so a code of spaces counts as non-empty.
        If column.ColumnName = "Codigo_Postal_Envio" Then
            If CustomerRow.Codigo_Postal_Envio <> "" Then
                Dim nomp As New PopulationRecord
                If nomp.Leer(CustomerRow.Codigo_Postal_Envio) = True Then
                    ' Overwrites any town and province typed before, so the postal code decides
                    ' them whenever it is found.
                    CustomerRow.Poblacion_Envio = nomp.Cabecera.Poblacion
                    CustomerRow.Provincia_Envio = nomp.Cabecera.Provincia
                End If
            Else
                CustomerRow.Codigo_Postal_Envio = CustomerRow.Codigo_Postal
            End If
        End If

        If column.ColumnName = "Poblacion_Envio" Then
            If CustomerRow.Poblacion_Envio.Trim = "" Then
                CustomerRow.Poblacion_Envio = CustomerRow.Poblacion
            End If
        End If

        If column.ColumnName = "Provincia_Envio" Then
            If CustomerRow.Provincia_Envio.Trim = "" Then
                CustomerRow.Provincia_Envio = CustomerRow.Provincia
            End If
        End If

        If column.ColumnName = "EMail_Envio" Then
            If CustomerRow.EMail_Envio.Trim = "" Then
                CustomerRow.EMail_Envio = CustomerRow.E_Mail
            End If
        End If

        ' Shipping phone 1 falls back to the landline, and shipping phone 2 below to the mobile.
        If column.ColumnName = "Telefono1_Envio" Then
            If CustomerRow.Telefono1_Envio.Trim = "" Then
                CustomerRow.Telefono1_Envio = CustomerRow.Tel_Fijo
            End If
        End If

        If column.ColumnName = "Telefono2_Envio" Then
            If CustomerRow.Telefono2_Envio.Trim = "" Then
                CustomerRow.Telefono2_Envio = CustomerRow.Tel_Movil
            End If
        End If

        If column.ColumnName = "Fax_Envio" Then
            If CustomerRow.Fax_Envio.Trim = "" Then
                CustomerRow.Fax_Envio = CustomerRow.Fax
            End If
        End If

        ' Only a blocked customer is checked. Both dates must be set, and the end must not come
        ' before the start; equal dates pass. Example: a start on the 10th with an end on the 5th
        ' errs, and so does either date left at the minimum.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6488), "Bloquear_Ventas", "Fecha_Inicio_Bloqueo", "Fecha_Final_Bloqueo") = True Then
            If CustomerRow.Bloquear_Ventas = True Then
                If CustomerRow.Fecha_Final_Bloqueo < CustomerRow.Fecha_Inicio_Bloqueo Then
                    ActivaError("")
                End If
                If CustomerRow.Fecha_Inicio_Bloqueo = CapaUtil.zSQL.FechaMinima() Or CustomerRow.Fecha_Final_Bloqueo = CapaUtil.zSQL.FechaMinima() Then
                    ActivaError("")
                End If
            End If
        End If

        ' A holiday period with both dates at the minimum is unset and passes. Otherwise both
        ' dates must be set, with the end not before the start. An end left at the minimum falls
        ' before any set start and errs on the first test; a start left at the minimum with an end
        ' set errs on the second.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6490), "Fecha_Inicio_Vacaciones1", "Fecha_Final_Vacaciones1") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() Or CustomerRow.Fecha_Final_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Final_Vacaciones1 < CustomerRow.Fecha_Inicio_Vacaciones1 Then
                    ActivaError("")
                End If
                If CustomerRow.Fecha_Inicio_Vacaciones1 = CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() Then ActivaError("")
            End If

        End If

        ' Same rule as holiday period 1, for period 2.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6492), "Fecha_Inicio_Vacaciones2", "Fecha_Final_Vacaciones2") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() Or CustomerRow.Fecha_Final_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Final_Vacaciones2 < CustomerRow.Fecha_Inicio_Vacaciones2 Then
                    ActivaError("")
                End If
                If CustomerRow.Fecha_Inicio_Vacaciones2 = CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() Then ActivaError("")
            End If

        End If

        ' Same rule as holiday period 1, for period 3.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6493), "Fecha_Inicio_Vacaciones3", "Fecha_Final_Vacaciones3") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() Or CustomerRow.Fecha_Final_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Final_Vacaciones3 < CustomerRow.Fecha_Inicio_Vacaciones3 Then
                    ActivaError("")
                End If
                If CustomerRow.Fecha_Inicio_Vacaciones3 = CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() Then ActivaError("")
            End If

        End If

        ' Same rule as holiday period 1, for period 4.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6495), "Fecha_Inicio_Vacaciones4", "Fecha_Final_Vacaciones4") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() Or CustomerRow.Fecha_Final_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Final_Vacaciones4 < CustomerRow.Fecha_Inicio_Vacaciones4 Then ActivaError("")
                If CustomerRow.Fecha_Inicio_Vacaciones4 = CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() Then ActivaError("")
            End If
        End If

        ' For a complete holiday period 1, a due date and a positive number of due days cannot
        ' both be given. Example: a due date with 0 days passes, a due date with 15 days errs, and
        ' an incomplete period skips this test.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6496), "Fecha_Inicio_Vacaciones1", "Fecha_Final_Vacaciones1", "Fecha_Vto_Vacaciones1", "Dias_Vto_Vacaciones1") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Dias_Vto_Vacaciones1 > 0 Then ActivaError("")
        End If

        ' Same due-date-or-days rule for holiday period 2.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6497), "Fecha_Inicio_Vacaciones2", "Fecha_Final_Vacaciones2", "Fecha_Vto_Vacaciones2", "Dias_Vto_Vacaciones2") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Dias_Vto_Vacaciones2 > 0 Then ActivaError("")
        End If

        ' Same due-date-or-days rule for holiday period 3.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6498), "Fecha_Inicio_Vacaciones3", "Fecha_Final_Vacaciones3", "Fecha_Vto_Vacaciones3", "Dias_Vto_Vacaciones3") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Dias_Vto_Vacaciones3 > 0 Then ActivaError("")
        End If

        ' Same due-date-or-days rule for holiday period 4.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6499), "Fecha_Inicio_Vacaciones4", "Fecha_Final_Vacaciones4", "Fecha_Vto_Vacaciones4", "Dias_Vto_Vacaciones4") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Dias_Vto_Vacaciones4 > 0 Then ActivaError("")
        End If

        ' With the period and its due date all set, the due date must not fall before the end of
        ' the period, and a due date on the last day passes. The same message is used for all four
        ' periods.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6500), "Fecha_Inicio_Vacaciones1", "Fecha_Final_Vacaciones1", "Fecha_Vto_Vacaciones1") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones1 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Vto_Vacaciones1 < CustomerRow.Fecha_Final_Vacaciones1 Then ActivaError("")
            End If
        End If

        ' Same due-date rule for holiday period 2.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6500), "Fecha_Inicio_Vacaciones2", "Fecha_Final_Vacaciones2", "Fecha_Vto_Vacaciones2") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones2 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Vto_Vacaciones2 < CustomerRow.Fecha_Final_Vacaciones2 Then ActivaError("")
            End If
        End If

        ' Same due-date rule for holiday period 3.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6500), "Fecha_Inicio_Vacaciones3", "Fecha_Final_Vacaciones3", "Fecha_Vto_Vacaciones3") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones3 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Vto_Vacaciones3 < CustomerRow.Fecha_Final_Vacaciones3 Then ActivaError("")
            End If
        End If

        ' Same due-date rule for holiday period 4.
        If PuedoValidar(row, column, Traducs.Traducs.Traduc(6500), "Fecha_Inicio_Vacaciones4", "Fecha_Final_Vacaciones4", "Fecha_Vto_Vacaciones4") = True Then
            If CustomerRow.Fecha_Inicio_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Final_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() And CustomerRow.Fecha_Vto_Vacaciones4 <> CapaUtil.zSQL.FechaMinima() Then
                If CustomerRow.Fecha_Vto_Vacaciones4 < CustomerRow.Fecha_Final_Vacaciones4 Then ActivaError("")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills a new customer in order: a few fixed starting values, then groups cleared by the
    ''' enable flags and by AppConfiguration and AppState settings, then fields reset every time.
    ''' Later blocks win over earlier ones. Facturar_Desde_Tpv_Que_Hacer starts at 3 and
    ''' Tpv_QueTarifaAplicar at 1, but both drop to 0 when full management is off, and the basic
    ''' edition block at the end clears bank data even when enableBankData is True.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef row As DataRow)

        defaultsApplied = True
        CustomerRow.SubTarjeta_Activa = 0
        CustomerRow.Cliente_Modificado = True
        CustomerRow.Tpv_QueTarifaAplicar = 1
        CustomerRow.Facturar_Desde_Tpv_Que_Hacer = 3
        CustomerRow.Deshabilitar_Sin_Empleado = False
        CustomerRow.Descuento = 0
        CustomerRow.Fecha_CaducidadTarjeta = CapaUtil.zSQL.FechaMinima()
        CustomerRow.BloquearCargaTarjetaPrepago_EnVending = False
        CustomerRow.Terminal_Facturar = 0
        CustomerRow.Pedir_Cobro_Facturar_Tpv = False


        ' The alias setting decides which of two field sets is blanked. Without alias, the alias
        ' and the credit flag are blanked; with it, the second address line and the country are.
        If AppConfiguration.UsesCustomerAlias = False Then
            CustomerRow._Alias = ""
            CustomerRow.Credito = False
        Else
            CustomerRow.Direccion2 = ""
            CustomerRow.Pais = ""
        End If

        ' Deshabilitar_Sin_Empleado is already False from the fixed values above; this block and
        ' the basic edition block keep it that way.
        If enableEmployeeOptions = False Then
            CustomerRow.Deshabilitar_Sin_Empleado = False
        End If

        ' Setting the block and holiday dates to the minimum leaves the date validations with
        ' nothing to check, since they treat that date as not set.
        If enableShippingData = False Then
            CustomerRow.Direccion1_Envio = ""
            CustomerRow.Direccion2_Envio = ""
            CustomerRow.Codigo_Postal_Envio = ""
            CustomerRow.Poblacion_Envio = ""
            CustomerRow.Provincia_Envio = ""
            CustomerRow.Telefono1_Envio = ""
            CustomerRow.Telefono2_Envio = ""
            CustomerRow.Fax_Envio = ""
            CustomerRow.EMail_Envio = ""
            CustomerRow.Forma_Envio = ""
            CustomerRow.Codigo_Agencia_Transporte = 0
            CustomerRow.Importe_Pendiente_Pedidos = 0
            CustomerRow.Importe_Pendiente_Albaranes = 0
            CustomerRow.Importe_Pendiente_Facturas = 0
            CustomerRow.Total_Credito_Disponible = 0
            CustomerRow.Bloquear_Si_Credito_Superado = 0
            CustomerRow.Inicio_Cta_IBAN = ""
            CustomerRow.Bloquear_Ventas = 0
            CustomerRow.Motivo_Bloqueo = ""
            CustomerRow.Fecha_Inicio_Bloqueo = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Final_Bloqueo = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Minimo_A_Facturar = 0
            CustomerRow.Fecha_Inicio_Vacaciones1 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Inicio_Vacaciones2 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Inicio_Vacaciones3 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Inicio_Vacaciones4 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Final_Vacaciones1 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Final_Vacaciones2 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Final_Vacaciones3 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Final_Vacaciones4 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Vto_Vacaciones1 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Vto_Vacaciones2 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Vto_Vacaciones3 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Fecha_Vto_Vacaciones4 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Dias_Vto_Vacaciones1 = 0
            CustomerRow.Dias_Vto_Vacaciones2 = 0
            CustomerRow.Dias_Vto_Vacaciones3 = 0
            CustomerRow.Dias_Vto_Vacaciones4 = 0
            CustomerRow.En_Vacaciones_No_Albaranes = 0
            CustomerRow.En_Vacaciones_No_Facturas = 0
            CustomerRow.En_Vacaciones_No_Pedidos = 0
            CustomerRow.Persona_QueEfectua_BloqueoVentas = ""
            CustomerRow.UnaFra_Por_Delegacion = 0
            CustomerRow.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = 0
            CustomerRow.RiesgoEnEmpresaDeCredito = 0
            CustomerRow.AvisosEnAlbaranes = ""
        End If

        ' With customer records off, the payer code starts at 0. ValidateCustomerColumn turns a
        ' payer below 1 into the customer's own code once Codigo is set. The entry cards also
        ' start at 0, the value the card slots treat as empty.
        If AppConfiguration.IsCustomerRecordsEnabled = False Then
            CustomerRow.ClienteDePago_EnTicketsPendientes = 0
            CustomerRow.Ruta_Foto = ""
            CustomerRow.Hombre_Mujer = 0
            CustomerRow.Recordatorio_Fecha1 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Recordatorio_Fecha2 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Recordatorio_Fecha3 = CapaUtil.zSQL.FechaMinima()
            CustomerRow.Recordatorio_Descripcion1 = ""
            CustomerRow.Recordatorio_Descripcion2 = ""
            CustomerRow.Recordatorio_Descripcion3 = ""
            CustomerRow.Recordatorio_Dia1 = 0
            CustomerRow.Recordatorio_Dia2 = 0
            CustomerRow.Recordatorio_Dia3 = 0
            CustomerRow.Recordatorio_DescDia1 = ""
            CustomerRow.Recordatorio_DescDia2 = ""
            CustomerRow.Recordatorio_DescDia3 = ""
            CustomerRow.Recordatorio_DiaMes1 = 0
            CustomerRow.Recordatorio_DiaMes2 = 0
            CustomerRow.Recordatorio_DiaMes3 = 0
            CustomerRow.Recordatorio_DiaMes4 = 0
            CustomerRow.Recordatorio_DiaMes5 = 0
            CustomerRow.Recordatorio_DiaMes6 = 0
            CustomerRow.Recordatorio_DescDiaMes1 = ""
            CustomerRow.Recordatorio_DescDiaMes2 = ""
            CustomerRow.Recordatorio_DescDiaMes3 = ""
            CustomerRow.Ficha_Entrada1 = 0
            CustomerRow.Ficha_Entrada2 = 0
            CustomerRow.Ficha_Entrada3 = 0
            CustomerRow.Ficha_Entrada4 = 0
            CustomerRow.Ficha_Entrada5 = 0
        End If

        ' Every field that the full-entry checks in ValidateCustomerColumn look up or range-check
        ' is zeroed here, including Tarifa_Cliente.
        If AppConfiguration.IsFullManagementEnabled = False Then
            CustomerRow.Forma_Pago = 0
            CustomerRow.Dia_Pago1 = 0
            CustomerRow.Dia_Pago2 = 0
            CustomerRow.Albaranes_No_Valorados = False
            CustomerRow.Facturar_Desde_Tpv_Que_Hacer = 0
            CustomerRow.Telefono2 = ""
            CustomerRow.Fax = ""
            CustomerRow.Web = ""
            CustomerRow.Retencion = 0
            CustomerRow.Porcen_Retencion = 0
            CustomerRow.Num_Copias_Fra = 0
            CustomerRow.Representante = 0
            CustomerRow.Porcen_Comision = 0
            CustomerRow.Zona = 0
            CustomerRow.Una_Fra_Por_Albaran = 0
            CustomerRow.Codigo_Iva = 0
            CustomerRow.Porcen_Retencion_Comercial = 0
            CustomerRow.Tpv_QueTarifaAplicar = 0
            CustomerRow.Tipo_Remesa = 0
            CustomerRow.Tarifa_Cliente = 0
            CustomerRow.Serie_Venta_Tpv = ""
            CustomerRow.Serie_Venta_Tpv2 = ""
            CustomerRow.Serie_Venta_Tpv3 = ""
            CustomerRow.Opcion_Documentos_Tpv = 0
        Else
            ' Aplicar_Tarifa_En_Venta is reset only when full management is on.
            CustomerRow.Aplicar_Tarifa_En_Venta = 0
        End If

        ' With traceability off, the traceability contact fields start blank.
        If AppState.GeneralParams.Activar_Trazabilidad = False Then
            CustomerRow.Responsable_Trazabilidad = ""
            CustomerRow.Direccion_Trazabilidad = ""
            CustomerRow.Codigo_Postal_Trazabilidad = ""
            CustomerRow.Poblacion_Trazabilidad = ""
            CustomerRow.Telefono1_Trazabilidad = ""
            CustomerRow.Telefono2_Trazabilidad = ""
            CustomerRow.EMail_Trazabilidad = ""
        End If

        If enableEquivalenceSurcharge = False Then
            CustomerRow.Recargo_Equiv = False
        End If

        ' With public relations off, a new customer starts with no public relations value.
        If AppConfiguration.IsPublicRelationsEnabled() = False Then
            CustomerRow.Relaciones_Publicas = 0
        End If

        ' Credit amounts and warnings start at zero unless the credit group is enabled.
        If enableCreditData = False Then
            CustomerRow.Total_Credito_Pendiente = 0
            CustomerRow.Imp_Max_Credito = 0
            CustomerRow.Imp_Pendiente_Cobrar = 0
            CustomerRow.Imp_Pendiente_Facturar = 0
            CustomerRow.Importe_Cobrado_Albaranes = 0
            CustomerRow.Avisar_Credito_Superado = 0
            CustomerRow.No_Pend_Si_Credito_Superado = 0
        End If

        If enableBankData = False Then
            CustomerRow.Cuenta_Corriente = ""
            CustomerRow.Nombre_Banco = ""
            CustomerRow.Direccion_Banco = ""
            CustomerRow.Poblacion_Banco = ""
            CustomerRow.Telefono_Banco = ""
            CustomerRow.EMail_Banco = ""
            CustomerRow.SEPA_BIC = ""
            CustomerRow.SEPA_Codigo_Mandato = ""
            CustomerRow.SEPA_Codigo_Pais = ""
            CustomerRow.SEPA_Comunicar_Ref_Mandato = False
            CustomerRow.SEPA_Cta_Corriente_Anterior = ""
            CustomerRow.SEPA_Estado_Recibos = 0
            CustomerRow.SEPA_Fecha_Mandato = CapaUtil.zSQL.FechaMinima()
            CustomerRow.SEPA_IBAM_Anterior = ""
            CustomerRow.SEPA_Notificar_cambio_Banco = 0
            CustomerRow.SEPA_Notificar_Cambio_Cuenta = 0
        End If

        If enableInvoiceByEmployee = False Then
            CustomerRow.Emitir_Fra_Por_Empleado = False
        End If


        If enableTpvOffers = False Then
            CustomerRow.Aplicar_Ofertas_En_TPV = False
        End If

        ' This runs after the full-management block, so in simplified entry it replaces the 0 that
        ' block gives Opcion_Documentos_Tpv with 2.
        If AppConfiguration.IsPackageFeatureEnabled OrElse AppConfiguration.IsCustomerRecordsEnabled Then

            If isSimplifiedEntry Then CustomerRow.Opcion_Documentos_Tpv = 2
        End If

        ' Without SDO unification, the SDO street, number, shipping and last-order note fields
        ' start blank or at 0.
        If AppState.GeneralParams.UnificarClientesSDO = False Then
            CustomerRow.Codigo_Calle_SDO = 0
            CustomerRow.Numero_SDO = ""
            CustomerRow.Codigo_Calle_Envio_SDO = 0
            CustomerRow.Direccion_Envio_SDO = ""
            CustomerRow.Numero_Envio_SDO = ""
            CustomerRow.Codigo_Postal_Envio_SDO = ""
            CustomerRow.Poblacion_Envio_SDO = ""
            CustomerRow.Tel_Fijo_Envio_SDO = ""
            CustomerRow.Tel_Movil_Envio_SDO = ""
            CustomerRow.Nota_Ultimo_Pedido1_SDO = ""
            CustomerRow.Nota_Ultimo_Pedido2_SDO = ""
            CustomerRow.Nota_Ultimo_Pedido3_SDO = ""
            CustomerRow.Nota_Ultimo_Pedido4_SDO = ""
        End If

        ' The SDO consumption and sales totals are reset on every new customer, whatever the flags
        ' say.
        CustomerRow.Entrega_Cliente_SDO = 0
        CustomerRow.Tipo_Ultimo_Consumo_SDO = 0
        CustomerRow.Numero_Ultimo_Consumo_SDO = 0
        CustomerRow.Terminal_Ultimo_Consumo_SDO = 0
        CustomerRow.Serie_Ultimo_Consumo_SDO = ""
        CustomerRow.Fecha_Ultimo_Consumo_SDO = CapaUtil.zSQL.FechaMinima()
        CustomerRow.Importe_Ultimo_Consumo_SDO = 0
        CustomerRow.Total_Ventas_Mes_SDO = 0
        CustomerRow.Numero_Ventas_Mes_SDO = 0
        CustomerRow.Mes_Ventas_SDO = 0
        CustomerRow.Total_ventas_Anyo_SDO = 0
        CustomerRow.Numero_Ventas_Anyo_SDO = 0
        CustomerRow.Anyo_Ventas_SDO = 0
        CustomerRow.Total_Ventas_SDO = 0
        CustomerRow.Numero_Ventas_SDO = 0

        ' The wristband, the local prepaid-card identifier and the residence country also start
        ' empty on every new customer.
        CustomerRow.Codigo_Pulsera = ""
        CustomerRow.Numero_Identificacion_Local_TarjetasPrepago = ""
        CustomerRow.CodigoPaisResidencia_Cliente = 0


        ' This is the last block, so it overrides anything set above, including clearing bank and
        ' SEPA data again regardless of enableBankData.
        If AppConfiguration.IsBasicEdition Then
            CustomerRow._Alias = ""
            CustomerRow.NoEnviar_Documentacion_Email = False
            CustomerRow.Fecha_Alta = CapaUtil.zSQL.FechaMinima
            CustomerRow.Fecha_Nacimiento = CapaUtil.zSQL.FechaMinima
            CustomerRow.Enviar_Email_Publicidad = 0
            CustomerRow.Tipo_Cliente = 0
            CustomerRow.Numero_Identificacion_Local_TarjetasPrepago = ""
            CustomerRow.Perfil_Plus = 0
            CustomerRow.Cliente_Inactivo = 0
            CustomerRow.Motivo_Cliente_Inactivo = ""
            CustomerRow.Fecha_CaducidadTarjeta = CapaUtil.zSQL.FechaMinima

            ' Boolean columns given 0 here take False through implicit conversion.
            CustomerRow.BloquearCargaTarjetaPrepago_EnVending = 0


            CustomerRow.Emitir_Fra_Por_Empleado = 0

            CustomerRow.Deshabilitar_Sin_Empleado = 0
            CustomerRow.Inicio_Cta_IBAN = ""
            CustomerRow.Cuenta_Corriente = ""
            CustomerRow.SEPA_IBAM_Anterior = ""
            CustomerRow.SEPA_Cta_Corriente_Anterior = ""
            CustomerRow.SEPA_Estado_Recibos = 0
            CustomerRow.SEPA_Notificar_Cambio_Cuenta = 0
            CustomerRow.SEPA_BIC = ""
            CustomerRow.SEPA_Codigo_Pais = ""
            CustomerRow.SEPA_Notificar_cambio_Banco = 0
            CustomerRow.SEPA_Codigo_Mandato = ""
            CustomerRow.SEPA_Fecha_Mandato = CapaUtil.zSQL.FechaMinima

            CustomerRow.SEPA_Comunicar_Ref_Mandato = 0

            CustomerRow.Nombre_Banco = ""
            CustomerRow.Direccion_Banco = ""
            CustomerRow.Poblacion_Banco = ""

            CustomerRow.Telefono_Banco = ""
            CustomerRow.EMail_Banco = ""
        End If


    End Sub

    ''' <summary>
    ''' How an order document is entered: the editing modes, where articles are asked for and
    ''' where its prices come from (tariff, profile, agreed prices or the cheapest).
    ''' </summary>
    Public Enum OrderFlowKind
        NoPedir = 0
        SoloEnComanda = 1
        SoloEnDetalles = 2
        EnLasDos = 3
        EditandoPedido = 4
        EditandoPedidoCliente = 5
        EditandoPedidoProveedor = 6
        EditandoPedidoClienteOProveedor = 7
        GestionarComoTiendaLibre = 8
        Industrial = 9
        Tienda = 10
        Tarifa = 11
        Perfil = 12
        PreciosPactados = 13
        MasEconomico = 14
    End Enum

    ''' <summary>
    ''' What EstablecerBloqueo does with the edit lock of the customer read.
    ''' </summary>
    Public Enum AccionBloqueo
        Nada = 0
        Bloquear = 1
    End Enum

    ''' <summary>
    ''' Nada releases the edit lock of the customer read; Bloquear takes it again.
    ''' </summary>
    Public Sub EstablecerBloqueo(ByVal Accion As AccionBloqueo)
        ' Any value other than Bloquear, Nada included, releases the lock.
        If Accion = AccionBloqueo.Bloquear Then
            Bloquear()
        Else
            Desbloquear()
        End If
    End Sub

    ''' <summary>
    ''' The customer's branch with that code, Nothing when the branches are not read or it has
    ''' none.
    ''' </summary>
    Public Function ObtenerDelegacion(ByVal Delegacion As Decimal) As CapaDatos.DsClientes.Clientes_DelegacionesRow
        ' Lin(3) is only linked when the constructor got ConDelegaciones.
        If Lin(3) Is Nothing Then Return Nothing
        ' The first row Select returns is the result, and other rows with the same branch code are
        ' ignored.
        For Each Fila As CapaDatos.DsClientes.Clientes_DelegacionesRow In Lin(3).Select(String.Format("Delegacion = {0}", Delegacion))
            Return Fila
        Next
        Return Nothing
    End Function

#Region "Consultas de clientes"

    ''' <summary>
    ''' The customer record that meets Filtro, Nothing when none does.
    ''' </summary>
    Public Shared Function FichaCliente(ByVal Filtro As String) As CapaDatos.DsClientes.ClientesRow
        ' Filtro is passed to Fill exactly as given, with "Codigo" as the ordering argument. The
        ' first row filled is returned and the rest are discarded.
        Dim Tabla As New CapaDatos.DsClientes.ClientesDataTable
        Using ta As New CapaUtil.zTableAdapter
            ta.Fill(Tabla, "*", "Clientes", Filtro, "Codigo", True)
        End Using
        If Tabla.Rows.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The customer record, Nothing when the code does not exist.
    ''' </summary>
    Public Shared Function ObtenerCliente(ByVal Codigo As Decimal) As CapaDatos.DsClientes.ClientesRow
        Dim Tabla As New CapaDatos.DsClientes.ClientesDataTable
        Using ta As New CapaUtil.zTableAdapter
            ' The code goes in as a SQL parameter, so only a row whose Codigo equals it is read.
            ta.FillConParametros(Tabla, "*", "Clientes", "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        End Using
        If Tabla.Rows.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' Reads the whole record just to test that it exists.
    ''' </summary>
    Public Shared Function ExisteCliente(ByVal Codigo As Decimal) As Boolean
        Return ObtenerCliente(Codigo) IsNot Nothing
    End Function

    ''' <summary>
    ''' A maintenance with the customer read; its CustomerRow is Nothing when the code does not
    ''' exist.
    ''' </summary>
    Public Shared Function LeerCliente(ByVal Codigo As Decimal) As CustomerMaintenance
        ' A bare instance with no line tables. The result of Leer is not checked here, so callers
        ' must test CustomerRow.
        Dim Cliente As New CustomerMaintenance(False, False, False, False, False)
        Cliente.Leer(Codigo)
        Return Cliente
    End Function

    ''' <summary>
    ''' The customer's fiscal name, or its trade name with NombreComercial, preceded by the code
    ''' with ConCodigo. "" when the code does not exist.
    ''' </summary>
    Public Shared Function NombreCliente(ByVal Codigo As Decimal, ByVal NombreComercial As Boolean, ByVal ConCodigo As Boolean) As String
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        If Fila Is Nothing Then Return ""
        ' The column is read by name and turned into text, so a null name gives "". Example: code
        ' 57 with ConCodigo and fiscal name "Name" gives "57 Name".
        Dim Nombre As String = If(NombreComercial, Fila("Nombre_Comercial"), Fila("Nombre_Fiscal")).ToString
        If ConCodigo Then Nombre = Codigo.ToString & " " & Nombre
        Return Nombre
    End Function

    ''' <summary>
    ''' The street number of a delivery customer: the sub-customer's when one is given, else the
    ''' customer's own.
    ''' </summary>
    Public Shared Function NumeroSubCliente(ByVal Codigo As Decimal, ByVal SubCliente As Decimal) As String
        ' A sub-customer's number comes only from Clientes_SDO. When that row or its number is
        ' missing, the result is "" and the main customer's number is not used.
        If SubCliente <> 0 Then
            Using ta As New CapaUtil.zTableAdapter
                Dim Numero As Object = ta.EjecutarEscalarConParametros("SELECT Numero FROM Clientes_SDO WHERE Codigo = @Codigo",
                                                                       New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", SubCliente)})
                If Numero Is Nothing OrElse IsDBNull(Numero) Then Return ""
                Return Numero.ToString
            End Using
        End If
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        If Fila Is Nothing Then Return ""
        ' A null Numero_SDO gives "".
        Return Fila("Numero_SDO").ToString
    End Function

    ''' <summary>
    ''' The address followed by its street number, when there is one.
    ''' </summary>
    Public Shared Function DireccionAComponer(ByVal Direccion As String, ByVal Numero As String) As String
        ' Both parts are trimmed. Example: " Mayor " and " 3 " give "Mayor, 3", and a blank number
        ' gives "Mayor".
        If String.IsNullOrEmpty(Numero) OrElse Numero.Trim = "" Then Return Direccion.Trim
        Return Direccion.Trim & ", " & Numero.Trim
    End Function

    ''' <summary>
    ''' True when the customer's holidays keep document type TipoDocumento (1 orders, 2 delivery
    ''' notes, 3 invoices) from being made on Fecha.
    ''' </summary>
    Public Shared Function ExcluirPorCalendarioEntrega(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal TipoDocumento As Integer) As Boolean
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        If Fila Is Nothing Then Return False
        Dim Columna As String
        ' Any type other than 1 or 2 is checked against the invoices flag.
        Select Case TipoDocumento
            Case 1 : Columna = "En_Vacaciones_No_Pedidos"
            Case 2 : Columna = "En_Vacaciones_No_Albaranes"
            Case Else : Columna = "En_Vacaciones_No_Facturas"
        End Select
        ' When the flag for that document type is off or null, holidays never exclude it.
        If IsDBNull(Fila(Columna)) OrElse Not CBool(Fila(Columna)) Then Return False
        ' Each of the four periods is tested in turn, and a null date or a start at the minimum
        ' date skips that period. Both bounds are inclusive and compared by date only: for a
        ' period from the 1st to the 15th, a document on the 15th at any hour is excluded.
        For i As Integer = 1 To 4
            If IsDBNull(Fila("Fecha_Inicio_Vacaciones" & i)) OrElse IsDBNull(Fila("Fecha_Final_Vacaciones" & i)) Then Continue For
            Dim Inicio As Date = CDate(Fila("Fecha_Inicio_Vacaciones" & i)).Date
            Dim Final As Date = CDate(Fila("Fecha_Final_Vacaciones" & i)).Date
            If Inicio = CapaUtil.zSQL.FechaMinima().Date Then Continue For
            If Fecha.Date >= Inicio AndAlso Fecha.Date <= Final Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The month the customer's card expires, 0 when the customer does not exist or has no
    ''' expiry date.
    ''' </summary>
    Public Shared Function MesCaducidadTarjeta(ByVal Codigo As Decimal) As Integer
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        If Fila Is Nothing OrElse IsDBNull(Fila("Fecha_CaducidadTarjeta")) Then Return 0
        ' Only the month of the stored date, from 1 to 12, is returned; the year is dropped.
        Return CDate(Fila("Fecha_CaducidadTarjeta")).Month
    End Function

    ''' <summary>
    ''' The customer's type, 0 when the customer does not exist.
    ''' </summary>
    Public Shared Function ObtenerTipoCliente(ByVal Codigo As Decimal) As Decimal
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        If Fila Is Nothing OrElse IsDBNull(Fila("Tipo_Cliente")) Then Return 0
        ' A null type also gives 0.
        Return CDec(Fila("Tipo_Cliente"))
    End Function

    ''' <summary>
    ''' True while some customer record is being edited: the customers cannot be locked as a
    ''' whole.
    ''' </summary>
    Public Shared Function IsInUse() As Boolean
        ' Tries to take a hierarchical edit lock on the whole Clientes table. Failing to get it is
        ' read as some record being edited, so the result is True. The lock object is disposed
        ' when the Using block ends.
        Using Bloqueo As New CapaUtil.zClsBloqueo(CapaUtil.zClsBloqueo.TBlo.Edicion)
            Return Not Bloqueo.BloquearEdicionJerarquicamenteNEW("Clientes", Nothing)
        End Using
    End Function

    ''' <summary>
    ''' The customer's accumulated points: the sum of its points history, plus the points merged
    ''' into the record. Filtro, when given, narrows the history lines counted.
    ''' </summary>
    Public Shared Function PuntosAcumulados(ByVal Codigo As Decimal, ByVal Filtro As String) As Decimal
        ' Filtro is wrapped in parentheses so that an OR inside it cannot widen the search beyond
        ' this customer. Example: Filtro "Puntos > 0" gives "Cod_Cliente = @Codigo AND (Puntos >
        ' 0)".
        Dim Where As String = "Cod_Cliente = @Codigo"
        If Not String.IsNullOrEmpty(Filtro) Then Where &= " AND (" & Filtro & ")"
        Dim Puntos As Decimal = 0
        Using ta As New CapaUtil.zTableAdapter
            Dim Suma As Object = ta.EjecutarEscalarConParametros("SELECT SUM(Puntos) FROM Puntos_Historico WHERE " & Where,
                                                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
            ' SUM over no lines returns null, which leaves the history total at 0.
            If Suma IsNot Nothing AndAlso Not IsDBNull(Suma) Then Puntos = CDec(Suma)
        End Using
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        ' The merged points are added even when a history filter is given, so they are counted
        ' whatever Filtro selects.
        If Fila IsNot Nothing AndAlso Not IsDBNull(Fila("Puntos_Fusion")) Then Puntos += CDec(Fila("Puntos_Fusion"))
        Return Puntos
    End Function

    ''' <summary>
    ''' Writes a line of Puntos points (negative to take them off) to the customer's points
    ''' history. False, with the reason in MsgError, when the customer does not exist or the
    ''' line cannot be saved.
    ''' </summary>
    Public Shared Function AnotarPuntos(ByVal Codigo As Decimal, ByVal Puntos As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByRef MsgError As String) As Boolean
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        If Fila Is Nothing Then
            MsgError = String.Format("El cliente {0} no existe.", Codigo)
            Return False
        End If
        Using ta As New CapaUtil.zTableAdapter
            ' The line number runs per date across all customers. It is the highest Nlinea already
            ' written for that Fecha plus 1, so the first line of a date gets 1.
            Dim Linea As Object = ta.EjecutarEscalarConParametros("SELECT MAX(Nlinea) FROM Puntos_Historico WHERE Fecha = @Fecha",
                                                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Fecha", Fecha)})
            Dim Nlinea As Decimal = If(Linea Is Nothing OrElse IsDBNull(Linea), 0, CDec(Linea)) + 1
            ' The customer's current fiscal name is stored in the line. Success of the insert is
            ' judged from ErrorCodigo afterwards, not from the value the call returns.
            ta.EjecutarEscalarConParametros("INSERT INTO Puntos_Historico (Fecha, Nlinea, Cod_Cliente, Terminal, Nombre, Puntos) VALUES (@Fecha, @Nlinea, @Codigo, @Terminal, @Nombre, @Puntos)",
                                            New List(Of SqlClient.SqlParameter) From {
                                                New SqlClient.SqlParameter("@Fecha", Fecha), New SqlClient.SqlParameter("@Nlinea", Nlinea),
                                                New SqlClient.SqlParameter("@Codigo", Codigo), New SqlClient.SqlParameter("@Terminal", Terminal),
                                                New SqlClient.SqlParameter("@Nombre", Fila("Nombre_Fiscal").ToString), New SqlClient.SqlParameter("@Puntos", Puntos)})
            ' Any nonzero error code counts as failure, and the adapter's description is passed
            ' back to the caller.
            If ta.ErrorCodigo <> 0 Then
                MsgError = ta.ErrorDescripcion
                Return False
            End If
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The customer's billing zone (Zona); a customer without one, or unknown, is in zone 1, the
    ''' one whose sales bear VAT.
    ''' </summary>
    Public Shared Function GetZonaFiscal(ByVal Codigo As Decimal) As Decimal
        Dim Fila As CapaDatos.DsClientes.ClientesRow = ObtenerCliente(Codigo)
        ' Example: zone 3 gives 3, while a null zone, zone 0 or an unknown customer give 1.
        If Fila Is Nothing OrElse IsDBNull(Fila("Zona")) OrElse CDec(Fila("Zona")) = 0 Then Return 1D
        Return CDec(Fila("Zona"))
    End Function

    ''' <summary>
    ''' The customer who wears the wristband: its code (0 when none), the local identifier of its
    ''' prepaid cards, and whether it holds such a card.
    ''' </summary>
    Public Shared Function BuscarClientePorPulsera(ByVal CodigoPulsera As String) As (Decimal, String, Boolean)
        ' An empty wristband code is not searched and returns the no-customer tuple.
        If String.IsNullOrEmpty(CodigoPulsera) Then Return (0D, "", False)
        Dim Tabla As New CapaDatos.DsClientes.ClientesDataTable
        Using ta As New CapaUtil.zTableAdapter
            ' If several customers share the wristband, only the first row filled, with "Codigo"
            ' as the ordering argument, is used.
            ta.FillConParametros(Tabla, "*", "Clientes", "Codigo_Pulsera = @Pulsera", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Pulsera", CodigoPulsera)}, "Codigo", True)
        End Using
        If Tabla.Rows.Count = 0 Then Return (0D, "", False)
        Dim Fila As CapaDatos.DsClientes.ClientesRow = Tabla(0)
        ' The identifier is trimmed, and the third item is True only when something is left; for
        ' example, an identifier of spaces gives "" and False.
        Dim Local As String = If(IsDBNull(Fila("Numero_Identificacion_Local_TarjetasPrepago")), "", CStr(Fila("Numero_Identificacion_Local_TarjetasPrepago")).Trim)
        Return (Fila.Codigo, Local, Local <> "")
    End Function

#End Region

End Class
