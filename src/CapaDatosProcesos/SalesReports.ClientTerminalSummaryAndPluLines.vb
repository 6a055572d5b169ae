' Builds four parameter-driven sales listings, each a class that overrides GenerarDatos from
' ParameterListing. Each reads document headers filtered by terminal, date and customer ranges,
' excluding Tipo 4, and walks them sorted by customer. A control-break loop holds the pending
' group's key and running totals. When the key changes, and once more after the loop, it writes
' rows into a DsInformes.GeneralDataTable, then hands the table to EnlazarListado. One class
' totals home-delivery documents per customer and terminal; the other three add up line units and
' amounts per PLU, for each customer or each customer and subcustomer.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports
    ''' <summary>
    ''' Lists home-delivery documents with one row per customer and terminal pair. Each row holds
    ''' the summed Total_Con_Propina, the customer's name and contact fields, and the terminal's
    ''' description.
    ''' </summary>
    Public Class SummaryByClientTerminal
        Inherits ParameterListing

        ''' <summary>
        ''' Control-break over headers. Take rows (customer 5, terminal 1, 10.00), (5, 1, 2.50), (5,
        ''' 2, 4.00), (7, 1, 3.00). The third row changes the terminal and emits row 1 with 12.50
        ''' for 5/1. The fourth changes the customer and emits row 2 with 4.00 for 5/2. The closing
        ''' block emits row 3 with 3.00 for 7/1.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim DsDoc As New DsDocumentos.Documentos_CabeceraDataTable
            Dim DtInf As New CapaDatosProcesos.DsInformes.GeneralDataTable
            Dim Dt As New DataTable
            Dim LiCliente As Integer = 0
            Dim ImpCliente As Decimal = 0
            Dim ComCliente As Decimal = 0
            Dim LoCliente As DsDocumentos.Documentos_CabeceraRow
            ' These six slots fill the six string columns after the terminal description. Their
            ' order here is address, postal code, town, landline, mobile, number.
            ' LinesByPluDelivery fills its slots in a different order, so each report layout must
            ' match its own class.
            Dim W_DireClien(5) As String
            ' Declaramos la tabla de Clientes
            Dim TaCli As New ClientEditor
            ' Only used when UnificarClientesSDO is set. Otherwise customer data comes from TaCli,
            ' so just one of the two readers is consulted per group.
            Dim cb_Cb As New CustomerMaintenance(False, False, False, False, False)
            Dim RsCli As Boolean
            Dim Condicion As String = ""

            ' TermCli and ComCliente hold the key of the group still being summed. Zero in either
            ' means no group has started yet, and the break test and closing block rely on that.
            Dim TermCli As Decimal
            Dim Zona As String = ""
            Dim NomCliente As String = ""

            '03/10/2014 Sin restricciones de vendedor
            Condicion = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TermInicial") & " AND Terminal <= " & ParametroSQL("TermFinal") _
                     & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                     & " AND Codigo_Cliente >= " & ParametroSQL("ClienteInicial") & " AND Codigo_Cliente <= " & ParametroSQL("ClienteFinal") _
                     & " AND Servicio_Domicilio = 'True'"

            ' The break test below only works if rows for the same customer and terminal are
            ' adjacent, as the order argument Codigo_Cliente,Terminal requests. If rows of one
            ' pair came out of sequence, that pair would produce more than one row.
            Ta.FillMasivo(DsDoc, "*", "Documentos_Cabecera", Condicion, "Codigo_Cliente,Terminal", False, True, "")

            For Each LoCliente In DsDoc.Rows

                ' Headers with a customer code of zero or below are skipped outright. They neither
                ' close a group nor add to its total.
                If LoCliente.Codigo_Cliente > 0 Then

                    ' This test runs before the current row's amount is added, so the emitted
                    ' total and key always belong to the previous group. The ComCliente and
                    ' TermCli nonzero guards keep the first qualifying row from emitting an empty
                    ' group.
                    If (ComCliente <> 0 AndAlso ComCliente <> LoCliente.Codigo_Cliente) _
                                     Or (TermCli <> 0 AndAlso TermCli <> LoCliente.Terminal) Then
                        LiCliente = LiCliente + 1
                        ' Clearing every slot first means a failed customer lookup emits blank
                        ' fields rather than the previous group's name and address.
                        W_DireClien(0) = ""
                        W_DireClien(1) = ""
                        W_DireClien(2) = ""
                        W_DireClien(3) = ""
                        W_DireClien(4) = ""
                        NomCliente = ""
                        W_DireClien(5) = ""
                        ' The parameter picks between two customer sources with different field
                        ' names. In the unified branch the name comes from Nombre_Fiscal, not
                        ' Nombre.
                        If Not AppState.GeneralParams.UnificarClientesSDO Then
                            If TaCli.Leer(ComCliente) Then
                                W_DireClien(0) = TaCli.Registro.Direccion
                                W_DireClien(1) = TaCli.Registro.Codigo_Postal
                                W_DireClien(2) = TaCli.Registro.Poblacion
                                W_DireClien(3) = TaCli.Registro.Tel_Fijo
                                W_DireClien(4) = TaCli.Registro.Tel_Movil
                                W_DireClien(5) = TaCli.Registro.Numero
                                NomCliente = TaCli.Registro.Nombre
                            End If
                        Else

                            RsCli = cb_Cb.Leer(ComCliente)
                            If RsCli Then
                                ' In the unified branch the street address is composed together
                                ' with Numero_SDO. Numero_SDO is also copied on its own into slot
                                ' 5.
                                W_DireClien(0) = CustomerMaintenance.DireccionAComponer(cb_Cb.CustomerRow.Direccion, cb_Cb.CustomerRow.Numero_SDO)
                                W_DireClien(1) = cb_Cb.CustomerRow.Codigo_Postal
                                W_DireClien(2) = cb_Cb.CustomerRow.Poblacion
                                W_DireClien(3) = cb_Cb.CustomerRow.Tel_Fijo
                                W_DireClien(4) = cb_Cb.CustomerRow.Tel_Movil
                                W_DireClien(5) = cb_Cb.CustomerRow.Numero_SDO
                                NomCliente = cb_Cb.CustomerRow.Nombre_Fiscal
                            End If
                        End If

                        ' This looks up the description of TermCli, the closing group's terminal,
                        ' not the terminal of the row that triggered the break.
                        Zona = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TermCli)

                        ' Insertamos en los registros llenos del liquidado
                        DtInf.AddGeneralRow(LiCliente, _
                                            zSQL.FechaMinima(), _
                                            ImpCliente, _
                                            0, 0, 0, 0, 0, 0, 0, TermCli, _
                                            ComCliente, 0, 0, 0, 0, 0, _
                                            NomCliente, Zona, _
                                            W_DireClien(0), _
                                            W_DireClien(1), _
                                            W_DireClien(2), _
                                            W_DireClien(3), _
                                            W_DireClien(4), W_DireClien(5), "", "")

                        ' The reset comes before the current row is added at the next statement.
                        ' So the new group starts with this row's own amount, not zero.
                        ImpCliente = 0

                    End If
                    ' Running total for the pending customer and terminal pair. The key is taken
                    ' from this row only after its amount is added.
                    ImpCliente = ImpCliente + LoCliente.Total_Con_Propina
                    ComCliente = LoCliente.Codigo_Cliente
                    TermCli = LoCliente.Terminal

                End If
            Next

            ' Flushes the last pending group, which the loop never emits because no later row
            ' changes the key. A last group with terminal 0 is not written here. With no
            ' qualifying headers both keys stay 0 and nothing is added.
            If ComCliente <> 0 And TermCli <> 0 Then

                LiCliente = LiCliente + 1
                W_DireClien(0) = ""
                W_DireClien(1) = ""
                W_DireClien(2) = ""
                W_DireClien(3) = ""
                W_DireClien(4) = ""
                NomCliente = ""
                W_DireClien(5) = ""
                If Not AppState.GeneralParams.UnificarClientesSDO Then
                    If TaCli.Leer(ComCliente) Then
                        W_DireClien(0) = TaCli.Registro.Direccion
                        W_DireClien(1) = TaCli.Registro.Codigo_Postal
                        W_DireClien(2) = TaCli.Registro.Poblacion
                        W_DireClien(3) = TaCli.Registro.Tel_Fijo
                        W_DireClien(4) = TaCli.Registro.Tel_Movil
                        W_DireClien(5) = TaCli.Registro.Numero
                        NomCliente = TaCli.Registro.Nombre
                    End If
                Else

                    RsCli = cb_Cb.Leer(ComCliente)
                    If RsCli Then
                        W_DireClien(0) = CustomerMaintenance.DireccionAComponer(cb_Cb.CustomerRow.Direccion, cb_Cb.CustomerRow.Numero_SDO)
                        W_DireClien(1) = cb_Cb.CustomerRow.Codigo_Postal
                        W_DireClien(2) = cb_Cb.CustomerRow.Poblacion
                        W_DireClien(3) = cb_Cb.CustomerRow.Tel_Fijo
                        W_DireClien(4) = cb_Cb.CustomerRow.Tel_Movil
                        W_DireClien(5) = cb_Cb.CustomerRow.Numero_SDO
                        NomCliente = cb_Cb.CustomerRow.Nombre_Fiscal
                    End If
                End If

                Zona = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TermCli)

                ' Insertamos en los registros llenos del liquidado
                DtInf.AddGeneralRow(LiCliente, _
                                    zSQL.FechaMinima(), _
                                    ImpCliente, _
                                    0, 0, 0, 0, 0, 0, 0, TermCli, _
                                    ComCliente, 0, 0, 0, 0, 0, _
                                    NomCliente, Zona, _
                                    W_DireClien(0), _
                                    W_DireClien(1), _
                                    W_DireClien(2), _
                                    W_DireClien(3), _
                                    W_DireClien(4), W_DireClien(5), "", "")

            End If

            ' Binds DtInf, which is empty when no header qualified.
            EnlazarListado(DtInf)

        End Sub

    End Class
    ''' <summary>
    ''' For documents that are not home delivery, lists one row per customer and PLU with the summed
    ''' units and line amounts. Customers are limited to a Tipo_Cliente range through a join with
    ''' Clientes.
    ''' </summary>
    Public Class LinesByPluNoDelivery
        Inherits ParameterListing

        ''' <summary>
        ''' Each header's lines are merged into four parallel arrays keyed by PLU. When the customer
        ''' changes, the arrays are written out one row per PLU and then emptied. A header's lines
        ''' are loaded after the break test, so they always count toward the header's own customer.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim DsDoc As New DsDocumentos.Documentos_CabeceraDataTable
            Dim DsLin As New DsDocumentos.Documentos_LineasDataTable
            Dim LoLin As DsDocumentos.Documentos_LineasRow
            Dim DtInf As New CapaDatosProcesos.DsInformes.GeneralDataTable
            Dim Dt As New DataTable
            Dim LiCliente As Integer = 0
            Dim ComCliente As Decimal = 0
            Dim LoCliente As DsDocumentos.Documentos_CabeceraRow
            Dim NomCliente As String = ""
            Dim Condicion As String = ""
            Dim Tablas As String
            ' PLUArt, DescArt, UdsArt and ImpArt are parallel: index i describes the same PLU in
            ' all four. LiArt is the highest index in use, and -1 means empty. While empty the
            ' arrays are Nothing, which is harmless because loops from 0 to -1 never run.
            Dim PLUArt() As Decimal
            Dim DescArt() As String
            Dim UdsArt() As Decimal
            Dim ImpArt() As Decimal
            Dim Encuent As Boolean
            Dim LiArt As Integer = -1
            Dim ClienteI As Integer

            ' A starting customer of 0 is raised to 1, matching the rule that headers with code 0
            ' or below are skipped. For example, ClienteInicial 0 yields Codigo_Cliente >= 1 in
            ' the condition.
            If ParametroDec("ClienteInicial") = 0 Then
                ClienteI = 1
            Else
                ClienteI = ParametroInt("ClienteInicial")
            End If
            '03/10/2014 Sin restricciones de vendedor
            Condicion = "Documentos_Cabecera.Tipo <> 4 AND Documentos_Cabecera.Terminal >= " & ParametroSQL("TermInicial") & " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TermFinal") _
                        & " AND Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") _
                        & " AND Documentos_Cabecera.Codigo_Cliente >= " & ClienteI & " AND Documentos_Cabecera.Codigo_Cliente <= " & ParametroSQL("ClienteFinal") _
                        & " AND Documentos_Cabecera.Servicio_Domicilio = 'False'" _
                        & " AND Clientes.Tipo_Cliente >= " & ParametroSQL("TipoInicial") & " AND Clientes.Tipo_Cliente <= " & ParametroSQL("TipoFinal")

            ' The inner join exists so the condition can filter on Clientes.Tipo_Cliente. Headers
            ' whose customer code has no Clientes row drop out. Only Documentos_Cabecera columns
            ' are selected, so the rows fit the header table.
            Tablas = "Documentos_Cabecera INNER JOIN Clientes ON Documentos_Cabecera.Codigo_Cliente = Clientes.Codigo"
            Ta.FillMasivo(DsDoc, "Documentos_Cabecera.*", Tablas, Condicion, "Documentos_Cabecera.Codigo_Cliente,Documentos_Cabecera.Terminal", False, True, "")
            ' Rows arrive ordered by customer and then terminal. Only the customer is used as the
            ' break key, so one customer's PLUs are merged across all terminals.
            For Each LoCliente In DsDoc.Rows
                If LoCliente.Codigo_Cliente > 0 Then

                    ' The group closes only when a different, nonzero previous customer is
                    ' pending. The first qualifying header just starts accumulating.
                    If ComCliente <> 0 And ComCliente <> LoCliente.Codigo_Cliente Then
                        LiCliente = LiCliente + 1
                        ' The name is looked up once per customer group and repeated on every PLU
                        ' row of that group.
                        NomCliente = CustomerMaintenance.NombreCliente(ComCliente, False, False)

                        ' Writes one row per distinct PLU, with the customer code in the amount
                        ' column, then PLU, units and amount. If the customer's documents had no
                        ' lines, LiArt is -1 and no rows appear, yet LiCliente has still advanced.
                        For WI As Integer = 0 To LiArt
                            DtInf.AddGeneralRow(LiCliente, _
                                           zSQL.FechaMinima(), _
                                           ComCliente, _
                                           PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                           0, 0, 0, 0, 0, 0, _
                                           0, 0, 0, 0, 0, _
                                           NomCliente, DescArt(WI), _
                                           "", "", "", "", "", "", "", "")
                        Next
                        ' Dropping the arrays and setting LiArt to -1 sends the next new PLU
                        ' through the first-allocation branch of the ReDim step below.
                        PLUArt = Nothing
                        DescArt = Nothing
                        UdsArt = Nothing
                        ImpArt = Nothing
                        LiArt = -1
                    End If
                    ' Selects the lines of exactly this header by its Tipo, Numero, Terminal and
                    ' Fecha.
                    Condicion = "Tipo = " & LoCliente.Tipo.ToString _
                              & " AND Numero = " & LoCliente.Numero.ToString _
                              & " AND Terminal = " & LoCliente.Terminal.ToString _
                              & " AND Fecha = " & zSQL.Fecha(LoCliente.Fecha)

                    Ta.FillMasivo(DsLin, "*", "Documentos_Lineas", Condicion, "PLU", False, True, "")
                    ' A linear search finds the PLU's slot. The description kept is the one from
                    ' the first line seen for that PLU. Say PLU 10 ×2 for 4.00 and PLU 12 ×1 for
                    ' 1.50 come first, then PLU 10 ×1 for 2.00. That gives PLU 10 with 3 units and
                    ' 6.00, and PLU 12 with 1 unit and 1.50.
                    For Each LoLin In DsLin
                        Encuent = False
                        For I As Integer = 0 To LiArt
                            If LoLin.PLU = PLUArt(I) Then
                                UdsArt(I) += LoLin.Unidades
                                ImpArt(I) += LoLin.Total_Real_Linea
                                Encuent = True
                                Exit For
                            End If
                        Next
                        If Encuent = False Then
                            LiArt = LiArt + 1
                            ' The first PLU of a group allocates one-element arrays. Each later
                            ' new PLU grows all four arrays by one with Preserve. Both lookup and
                            ' growth therefore cost more as the number of distinct PLUs in one
                            ' customer's group rises.
                            If LiArt = 0 Then
                                ReDim PLUArt(0)
                                ReDim DescArt(0)
                                ReDim UdsArt(0)
                                ReDim ImpArt(0)
                            Else
                                ReDim Preserve PLUArt(LiArt)
                                ReDim Preserve DescArt(LiArt)
                                ReDim Preserve UdsArt(LiArt)
                                ReDim Preserve ImpArt(LiArt)
                            End If
                            PLUArt(LiArt) = LoLin.PLU
                            DescArt(LiArt) = LoLin.Descripcion
                            UdsArt(LiArt) = LoLin.Unidades
                            ImpArt(LiArt) = LoLin.Total_Real_Linea
                        End If
                    Next

                    ' The pending customer is set only after this header's lines are merged. The
                    ' next header's break test then compares against this customer.
                    ComCliente = LoCliente.Codigo_Cliente

                End If
            Next

            ' Emits the last customer's PLU rows, which no later header could trigger. It then
            ' clears the arrays as the in-loop break does.
            If ComCliente <> 0 Then
                LiCliente = LiCliente + 1
                NomCliente = CustomerMaintenance.NombreCliente(ComCliente, False, False)
                For WI As Integer = 0 To LiArt
                    DtInf.AddGeneralRow(LiCliente, _
                                        zSQL.FechaMinima(), _
                                        ComCliente, _
                                        PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                        0, 0, 0, 0, 0, 0, _
                                        0, 0, 0, 0, 0, _
                                        NomCliente, DescArt(WI), _
                                        "", "", "", "", "", "", "", "")
                Next
                PLUArt = Nothing
                DescArt = Nothing
                UdsArt = Nothing
                ImpArt = Nothing
                LiArt = -1
            End If

            ' Binds DtInf, which is empty if no header with a positive customer code qualified.
            EnlazarListado(DtInf)

        End Sub

    End Class
    ''' <summary>
    ''' Per-PLU line totals for home-delivery documents, one group per customer. Every PLU row also
    ''' carries the customer's name and address fields. There is no join and no Tipo_Cliente filter
    ''' here.
    ''' </summary>
    Public Class LinesByPluDelivery
        Inherits ParameterListing

        ''' <summary>
        ''' Same PLU accumulation and customer break as LinesByPluNoDelivery. The difference is that
        ''' on each break the customer's contact data is read once and copied onto every PLU row of
        ''' the group.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim DsDoc As New DsDocumentos.Documentos_CabeceraDataTable
            Dim DsLin As New DsDocumentos.Documentos_LineasDataTable
            Dim LoLin As DsDocumentos.Documentos_LineasRow
            Dim DtInf As New CapaDatosProcesos.DsInformes.GeneralDataTable
            Dim Dt As New DataTable
            Dim LiCliente As Integer = 0
            Dim ComCliente As Decimal = 0
            Dim LoCliente As DsDocumentos.Documentos_CabeceraRow
            Dim NomCliente As String = ""
            ' The slot order here is address, number, postal code, town, landline, mobile. This
            ' differs from SummaryByClientTerminal, so the report reading these columns must
            ' follow this order.
            Dim W_DireClien(5) As String
            ' Declaramos la tabla de Clientes
            Dim TaCli As New ClientEditor
            Dim cb_Cb As New CustomerMaintenance(False, False, False, False, False)
            Dim RsCli As Boolean
            Dim Condicion As String = ""
            Dim PLUArt() As Decimal
            Dim DescArt() As String
            Dim UdsArt() As Decimal
            Dim ImpArt() As Decimal
            Dim Encuent As Boolean
            Dim LiArt As Integer = -1

            '03/10/2014 Sin restricciones de vendedor
            Condicion = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TermInicial") & " AND Terminal <= " & ParametroSQL("TermFinal") _
                        & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                        & " AND Codigo_Cliente >= " & ParametroSQL("ClienteInicial") & " AND Codigo_Cliente <= " & ParametroSQL("ClienteFinal") _
                        & " AND Servicio_Domicilio = 'True'"

            ' ClienteInicial is used as given, unlike the non-delivery listings that raise 0 to 1.
            ' Headers with code 0 are still dropped by the positive-code test in the loop.
            Ta.FillMasivo(DsDoc, "*", "Documentos_Cabecera", Condicion, "Codigo_Cliente,Terminal", False, True, "")
            For Each LoCliente In DsDoc.Rows
                If LoCliente.Codigo_Cliente > 0 Then

                    ' Only a change of customer closes the group. Documents from different
                    ' terminals of one customer are merged into the same PLU totals.
                    If ComCliente <> 0 And ComCliente <> LoCliente.Codigo_Cliente Then
                        LiCliente = LiCliente + 1
                        ' Slots are cleared before the lookup so a customer that cannot be read
                        ' gets blank fields, not the previous customer's.
                        W_DireClien(0) = ""
                        W_DireClien(1) = ""
                        W_DireClien(2) = ""
                        W_DireClien(3) = ""
                        W_DireClien(4) = ""
                        W_DireClien(5) = ""
                        NomCliente = ""
                        ' Same choice of customer source as in SummaryByClientTerminal, with the
                        ' slots filled in this class's own order.
                        If Not AppState.GeneralParams.UnificarClientesSDO Then
                            If TaCli.Leer(ComCliente) Then
                                W_DireClien(0) = TaCli.Registro.Direccion
                                W_DireClien(1) = TaCli.Registro.Numero
                                W_DireClien(2) = TaCli.Registro.Codigo_Postal
                                W_DireClien(3) = TaCli.Registro.Poblacion
                                W_DireClien(4) = TaCli.Registro.Tel_Fijo
                                W_DireClien(5) = TaCli.Registro.Tel_Movil
                                NomCliente = TaCli.Registro.Nombre
                            End If
                        Else

                            RsCli = cb_Cb.Leer(ComCliente)
                            If RsCli Then
                                W_DireClien(0) = CustomerMaintenance.DireccionAComponer(cb_Cb.CustomerRow.Direccion, cb_Cb.CustomerRow.Numero_SDO)
                                W_DireClien(1) = cb_Cb.CustomerRow.Numero_SDO
                                W_DireClien(2) = cb_Cb.CustomerRow.Codigo_Postal
                                W_DireClien(3) = cb_Cb.CustomerRow.Poblacion
                                W_DireClien(4) = cb_Cb.CustomerRow.Tel_Fijo
                                W_DireClien(5) = cb_Cb.CustomerRow.Tel_Movil
                                NomCliente = cb_Cb.CustomerRow.Nombre_Fiscal
                            End If
                        End If
                        ' Each PLU row repeats the six contact slots after the PLU description.
                        ' The two trailing string columns stay empty.
                        For WI As Integer = 0 To LiArt
                            DtInf.AddGeneralRow(LiCliente, _
                                           zSQL.FechaMinima(), _
                                           ComCliente, _
                                           PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                           0, 0, 0, 0, 0, 0, _
                                           0, 0, 0, 0, 0, _
                                           NomCliente, DescArt(WI), _
                                           W_DireClien(0), W_DireClien(1), W_DireClien(2), W_DireClien(3), W_DireClien(4), W_DireClien(5), "", "")
                        Next
                        PLUArt = Nothing
                        DescArt = Nothing
                        UdsArt = Nothing
                        ImpArt = Nothing
                        LiArt = -1
                    End If
                    ' Selects this header's lines by Tipo, Numero, Terminal and Fecha. They are
                    ' added after the break test, so they go to the header's own customer.
                    Condicion = "Tipo = " & LoCliente.Tipo.ToString _
                              & " AND Numero = " & LoCliente.Numero.ToString _
                              & " AND Terminal = " & LoCliente.Terminal.ToString _
                              & " AND Fecha = " & zSQL.Fecha(LoCliente.Fecha)

                    Ta.FillMasivo(DsLin, "*", "Documentos_Lineas", Condicion, "PLU", False, True, "")
                    ' Lines merge by PLU as in LinesByPluNoDelivery: units and Total_Real_Linea
                    ' add up, and the first description wins.
                    For Each LoLin In DsLin
                        Encuent = False
                        For I As Integer = 0 To LiArt
                            If LoLin.PLU = PLUArt(I) Then
                                UdsArt(I) += LoLin.Unidades
                                ImpArt(I) += LoLin.Total_Real_Linea
                                Encuent = True
                                Exit For
                            End If
                        Next
                        If Encuent = False Then
                            LiArt = LiArt + 1
                            If LiArt = 0 Then
                                ReDim PLUArt(0)
                                ReDim DescArt(0)
                                ReDim UdsArt(0)
                                ReDim ImpArt(0)
                            Else
                                ReDim Preserve PLUArt(LiArt)
                                ReDim Preserve DescArt(LiArt)
                                ReDim Preserve UdsArt(LiArt)
                                ReDim Preserve ImpArt(LiArt)
                            End If
                            PLUArt(LiArt) = LoLin.PLU
                            DescArt(LiArt) = LoLin.Descripcion
                            UdsArt(LiArt) = LoLin.Unidades
                            ImpArt(LiArt) = LoLin.Total_Real_Linea
                        End If
                    Next

                    ' Set after the lines are merged, so the next header's break test sees this
                    ' customer as pending.
                    ComCliente = LoCliente.Codigo_Cliente

                End If
            Next

            ' Flushes the final customer with the same contact lookup as the in-loop break. It
            ' writes nothing when no header had a positive customer code.
            If ComCliente <> 0 Then
                LiCliente = LiCliente + 1
                W_DireClien(0) = ""
                W_DireClien(1) = ""
                W_DireClien(2) = ""
                W_DireClien(3) = ""
                W_DireClien(4) = ""
                W_DireClien(5) = ""
                NomCliente = ""
                If Not AppState.GeneralParams.UnificarClientesSDO Then
                    If TaCli.Leer(ComCliente) Then
                        W_DireClien(0) = TaCli.Registro.Direccion
                        W_DireClien(1) = TaCli.Registro.Numero
                        W_DireClien(2) = TaCli.Registro.Codigo_Postal
                        W_DireClien(3) = TaCli.Registro.Poblacion
                        W_DireClien(4) = TaCli.Registro.Tel_Fijo
                        W_DireClien(5) = TaCli.Registro.Tel_Movil
                        NomCliente = TaCli.Registro.Nombre
                    End If
                Else

                    RsCli = cb_Cb.Leer(ComCliente)
                    If RsCli Then
                        W_DireClien(0) = CustomerMaintenance.DireccionAComponer(cb_Cb.CustomerRow.Direccion, cb_Cb.CustomerRow.Numero_SDO)
                        W_DireClien(1) = cb_Cb.CustomerRow.Numero_SDO
                        W_DireClien(2) = cb_Cb.CustomerRow.Codigo_Postal
                        W_DireClien(3) = cb_Cb.CustomerRow.Poblacion
                        W_DireClien(4) = cb_Cb.CustomerRow.Tel_Fijo
                        W_DireClien(5) = cb_Cb.CustomerRow.Tel_Movil
                        NomCliente = cb_Cb.CustomerRow.Nombre_Fiscal
                    End If
                End If
                For WI As Integer = 0 To LiArt
                    DtInf.AddGeneralRow(LiCliente, _
                                        zSQL.FechaMinima(), _
                                        ComCliente, _
                                        PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                        0, 0, 0, 0, 0, 0, _
                                        0, 0, 0, 0, 0, _
                                        NomCliente, DescArt(WI), _
                                        W_DireClien(0), W_DireClien(1), W_DireClien(2), W_DireClien(3), W_DireClien(4), W_DireClien(5), "", "")
                Next
                PLUArt = Nothing
                DescArt = Nothing
                UdsArt = Nothing
                ImpArt = Nothing
                LiArt = -1
            End If

            EnlazarListado(DtInf)
        End Sub

    End Class
    ''' <summary>
    ''' For documents that are not home delivery, gives per-PLU line totals for each customer and
    ''' subcustomer pair. Customers are limited to a Tipo_Cliente range through the Clientes join,
    ''' and each row carries the subcustomer code and the value returned by NumeroSubCliente.
    ''' </summary>
    Public Class LinesByPluSubClient
        Inherits ParameterListing

        ''' <summary>
        ''' Same accumulation as the other PLU listings, with a two-part break key. Rows (4, sub 0),
        ''' (4, 2), (4, 2), (6, 0) emit group 4/0 as number 1 at the second row. Group 4/2 follows
        ''' as number 2 at the fourth row, and group 6/0 as number 3 after the loop.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim DsDoc As New DsDocumentos.Documentos_CabeceraDataTable
            Dim DsLin As New DsDocumentos.Documentos_LineasDataTable
            Dim LoLin As DsDocumentos.Documentos_LineasRow
            Dim DtInf As New CapaDatosProcesos.DsInformes.GeneralDataTable
            Dim Dt As New DataTable
            Dim LiCliente As Integer = 0
            Dim ComCliente As Decimal = 0
            Dim LoCliente As DsDocumentos.Documentos_CabeceraRow
            Dim NomCliente As String = ""
            Dim CondiSDO As String = ""
            Dim Tablas As String
            Dim ClienteI As Integer

            ' As in LinesByPluNoDelivery, a starting customer of 0 becomes 1 in the condition.
            If ParametroDec("ClienteInicial") = 0 Then
                ClienteI = 1
            Else
                ClienteI = ParametroInt("ClienteInicial")
            End If

            '03/10/2014 Sin restricciones de vendedor
            CondiSDO = "Documentos_Cabecera.Tipo <> 4 AND Documentos_Cabecera.Terminal >= " & ParametroSQL("TermInicial") & " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TermFinal") _
                        & " AND Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") _
                        & " AND Documentos_Cabecera.Codigo_Cliente >= " & ClienteI & " AND Documentos_Cabecera.Codigo_Cliente <= " & ParametroSQL("ClienteFinal") _
                        & " AND Documentos_Cabecera.Servicio_Domicilio = 'False'" _
                        & " AND Clientes.Tipo_Cliente >= " & ParametroSQL("TipoInicial") & " AND Clientes.Tipo_Cliente <= " & ParametroSQL("TipoFinal")

            Tablas = "Documentos_Cabecera INNER JOIN Clientes ON Documentos_Cabecera.Codigo_Cliente = Clientes.Codigo"
            ' SubCliente sits between customer and terminal in the order argument, so each
            ' customer and subcustomer pair is contiguous. The two-part break test depends on
            ' that.
            Ta.FillMasivo(DsDoc, "Documentos_Cabecera.*", Tablas, CondiSDO, "Documentos_Cabecera.Codigo_Cliente,Documentos_Cabecera.SubCliente,Documentos_Cabecera.Terminal", False, True, "")

            Dim PLUArt() As Decimal
            Dim DescArt() As String
            Dim UdsArt() As Decimal
            Dim ImpArt() As Decimal
            Dim LiArt As Integer = -1
            Dim Encuent As Boolean
            ' SDOCliente is the pending group's subcustomer and starts at 0. The ComCliente guard
            ' in the break tests keeps that initial value from closing an empty group.
            Dim SDOCliente As Decimal = 0
            Dim NumCliente As String = ""

            For Each LoCliente In DsDoc.Rows
                If LoCliente.Codigo_Cliente > 0 Then
                    ' A customer change takes precedence, and the ElseIf tests the subcustomer
                    ' only when the customer is unchanged. ComCliente is 0 before the first row,
                    ' so that row never triggers it; a pending subcustomer of 0 (the customer's
                    ' own documents) closes its group as any other.
                    If (ComCliente <> 0 AndAlso ComCliente <> LoCliente.Codigo_Cliente) Then

                        LiCliente = LiCliente + 1
                        NomCliente = CustomerMaintenance.NombreCliente(ComCliente, False, False)
                        ' This is called with the closing group's subcustomer. SDOCliente is only
                        ' overwritten at the end of the current row's processing.
                        NumCliente = CustomerMaintenance.NumeroSubCliente(ComCliente, SDOCliente)
                        For WI As Integer = 0 To LiArt
                            ' The subcustomer code goes into the seventh column and NumCliente
                            ' into the first string column after the description. The customer
                            ' code again fills the amount column.
                            DtInf.AddGeneralRow(LiCliente, _
                                           zSQL.FechaMinima(), _
                                           ComCliente, _
                                           PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                           SDOCliente, 0, 0, 0, 0, 0, _
                                           0, 0, 0, 0, 0, _
                                           NomCliente, DescArt(WI), _
                                           NumCliente, "", "", "", "", "", "", "")
                        Next
                        PLUArt = Nothing
                        DescArt = Nothing
                        UdsArt = Nothing
                        ImpArt = Nothing
                        LiArt = -1
                    ElseIf ComCliente <> 0 AndAlso SDOCliente <> LoCliente.SubCliente Then
                        LiCliente = LiCliente + 1
                        NomCliente = CustomerMaintenance.NombreCliente(ComCliente, False, False)
                        NumCliente = CustomerMaintenance.NumeroSubCliente(ComCliente, SDOCliente)
                        For WI As Integer = 0 To LiArt
                            DtInf.AddGeneralRow(LiCliente, _
                                           zSQL.FechaMinima(), _
                                           ComCliente, _
                                           PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                           SDOCliente, 0, 0, 0, 0, 0, _
                                           0, 0, 0, 0, 0, _
                                           NomCliente, DescArt(WI), _
                                           NumCliente, "", "", "", "", "", "", "")
                        Next
                        PLUArt = Nothing
                        DescArt = Nothing
                        UdsArt = Nothing
                        ImpArt = Nothing
                        LiArt = -1
                    End If

                    ' The header condition string is reused for the line query. The header fill
                    ' has already run, so overwriting it affects nothing.
                    CondiSDO = "Tipo = " & LoCliente.Tipo.ToString _
                              & " AND Numero = " & LoCliente.Numero.ToString _
                              & " AND Terminal = " & LoCliente.Terminal.ToString _
                              & " AND Fecha = " & zSQL.Fecha(LoCliente.Fecha)

                    ' Loads only this header's lines and merges them by PLU into the group that
                    ' the break test just settled.
                    Ta.FillMasivo(DsLin, "*", "Documentos_Lineas", CondiSDO, "PLU", False, True, "")
                    For Each LoLin In DsLin
                        Encuent = False
                        For I As Integer = 0 To LiArt
                            If LoLin.PLU = PLUArt(I) Then
                                UdsArt(I) += LoLin.Unidades
                                ImpArt(I) += LoLin.Total_Real_Linea
                                Encuent = True
                                Exit For
                            End If
                        Next
                        If Encuent = False Then
                            LiArt = LiArt + 1
                            If LiArt = 0 Then
                                ReDim PLUArt(0)
                                ReDim DescArt(0)
                                ReDim UdsArt(0)
                                ReDim ImpArt(0)
                            Else
                                ReDim Preserve PLUArt(LiArt)
                                ReDim Preserve DescArt(LiArt)
                                ReDim Preserve UdsArt(LiArt)
                                ReDim Preserve ImpArt(LiArt)
                            End If
                            PLUArt(LiArt) = LoLin.PLU
                            DescArt(LiArt) = LoLin.Descripcion
                            UdsArt(LiArt) = LoLin.Unidades
                            ImpArt(LiArt) = LoLin.Total_Real_Linea
                        End If
                    Next

                    ComCliente = LoCliente.Codigo_Cliente
                    ' Customer and subcustomer are updated together after the merge, forming the
                    ' key the next header is compared against.
                    SDOCliente = LoCliente.SubCliente

                End If
            Next

            ' Flushes the last customer and subcustomer pair with the same row layout as the
            ' in-loop breaks.
            If ComCliente <> 0 Then
                LiCliente = LiCliente + 1
                NomCliente = CustomerMaintenance.NombreCliente(ComCliente, False, False)
                NumCliente = CustomerMaintenance.NumeroSubCliente(ComCliente, SDOCliente)
                For WI As Integer = 0 To LiArt
                    DtInf.AddGeneralRow(LiCliente, _
                                        zSQL.FechaMinima(), _
                                        ComCliente, _
                                        PLUArt(WI), UdsArt(WI), ImpArt(WI), _
                                        SDOCliente, 0, 0, 0, 0, 0, _
                                        0, 0, 0, 0, 0, _
                                        NomCliente, DescArt(WI), _
                                        NumCliente, "", "", "", "", "", "", "")
                Next
                PLUArt = Nothing
                DescArt = Nothing
                UdsArt = Nothing
                ImpArt = Nothing
                LiArt = -1
            End If

            ' Binds DtInf, which stays empty when no joined header passed the filters.
            EnlazarListado(DtInf)
        End Sub

    End Class

End Class
