' Builds the data behind a report of invoiced hotel documents per terminal, with a VAT summary
' subreport. GenerarDatos composes a filter over Documentos_Cabecera from the listing parameters
' and loads the matching rows into Dt, sorted by terminal, date and number. It then walks those
' rows once, summing base and tax per VAT rate into Dt_ResumenIVA for each terminal. Finally it
' stores the descriptions of the start and end terminals as parameters and binds Dt as the main
' data and Dt_ResumenIVA as the ResumenIva subreport. The per-terminal summary depends on the
' Terminal-first sort order of the load.
Imports CapaUtil.zClsListado.VarTrabajo

Partial Public Class SalesReports3
    Partial Public Class TerminalInvoiceListing
        Inherits ParameterListing
        ''' <summary>
        ''' Main report rows. The hotel room number is loaded into their Serie column.
        ''' </summary>
        Private Dt As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' Summary rows: one for each terminal and VAT rate with a non-zero base.
        ''' </summary>
        Private Dt_ResumenIVA As New DsInformes.IvaDataTable

        Protected Overrides Sub GenerarDatos()
            'GENERA UNA TABLA DE TRABAJO CON LAS VENTAS DE HOTEL EN LA CABECERA DE DOCUMENTOS
            Dim TablaTerminales As New CapaDatos.DsTerminales.TerminalesDataTable

            'AQUI REALIZAMOS EL FILLMASIVO. SON LOS DOCUMENTOS DE HOTEL FACTURADOS
            Dim Fila As CapaDatosProcesos.DsInformesPuente.DtDocCabe1Row
            ' The filter stays empty if OpcionListar is none of T, L or G.
            Dim Filtro As String = ""
            Dim Listado As String
            ' Every variant keeps type 3 documents with invoicing locked and a non-empty hotel
            ' room number, within the date range. A Turno of 'T' omits the shift condition, and
            ' any other value adds Turno = that value.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel <> '' AND " & _
                    "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                    "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                    "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel <> '' AND " & _
                        "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                        "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' For L and G the terminal condition comes from a helper that builds a parenthesised
            ' condition from the start and end terminals, instead of a plain range.
            If ParametroSQL("OpcionListar") = "'L'" Then
                Listado = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty "()" result is replaced by a condition on terminal 0 so that the
                ' expression stays valid. The replacement carries its own leading and trailing
                ' spaces because the text around it joins to "AND" without any.
                If Listado.Trim = "()" Then Listado = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel <> '' AND" & _
                        Listado & "AND " & _
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel <> '' AND" & _
                        Listado & "AND " & _
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                Listado = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Listado.Trim = "()" Then Listado = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel <> '' AND" & _
                        Listado & "AND " & _
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel <> '' AND" & _
                        Listado & "AND " & _
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' Loads the named columns, with Num_Habitacion_Hotel renamed to Serie, sorted by
            ' Terminal, Fecha and Numero. The Terminal-first order is what lets the loop below
            ' detect the end of each terminal by a change of value.
            Ta.FillMasivo(Dt, "Num_Habitacion_Hotel AS Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales", "Documentos_Cabecera", Filtro, "Terminal,Fecha,Numero", False, True, "")
            ' rellenamos el subinforme Resumen de Iva
            Dim Porcentajes_IVA(99) As Decimal
            ' Each terminal can hold up to 100 distinct VAT rates. Slot x holds the rate, the
            ' summed base and the summed tax.
            Dim Bases_IVA(99) As Decimal
            Dim Cuotas_IVA(99) As Decimal
            Dim Pt As Integer = 0
            ' Term starts at 0, so no summary is flushed before the first row.
            Dim Term As Decimal = 0 'va en la llave
            For Each Fila In Dt.Rows
                ' When the terminal changes, the non-empty slots of the previous terminal become
                ' summary rows and all slots are cleared.
                If Term <> 0 And Fila.Terminal <> Term Then

                    For x As Integer = 0 To 99
                        If Bases_IVA(x) <> 0 Then
                            ' The slot index x goes first, along with the minimum date, zero extra
                            ' amounts and the terminal held in Term.
                            Dt_ResumenIVA.AddIvaRow(x, CapaUtil.zSQL.FechaMinima, Porcentajes_IVA(x), Bases_IVA(x), Cuotas_IVA(x), 0, 0, 0, NombreImpuesto, " ", " ", Term)
                        End If
                    Next
                    For x As Integer = 0 To 99
                        Porcentajes_IVA(x) = 0
                        Bases_IVA(x) = 0
                        Cuotas_IVA(x) = 0
                    Next
                End If
                ' Slot search: it stops at the first slot whose rate equals this one; otherwise Pt
                ' ends one past the last slot with a base. For example, with 21% and base 100 in
                ' slot 0, a 10% line gets Pt = 1, and a later 21% line reuses slot 0.
                If Fila.Base1 <> 0 Then
                    Pt = 0
                    For x As Integer = 0 To 99
                        If Porcentajes_IVA(x) = Fila.IVA1 Then Pt = x : Exit For
                        If Bases_IVA(x) <> 0 Then Pt = x + 1
                    Next x
                    Porcentajes_IVA(Pt) = Fila.IVA1
                    Bases_IVA(Pt) += Fila.Base1
                    Cuotas_IVA(Pt) += Fila.Importe_IVA1
                End If
                ' The same search and sum is repeated for each of the five base/rate/tax column
                ' groups, and a zero base is skipped.
                If Fila.Base2 <> 0 Then
                    Pt = 0
                    For x As Integer = 0 To 99
                        If Porcentajes_IVA(x) = Fila.IVA2 Then Pt = x : Exit For
                        If Bases_IVA(x) <> 0 Then Pt = x + 1
                    Next x
                    Porcentajes_IVA(Pt) = Fila.IVA2
                    Bases_IVA(Pt) += Fila.Base2
                    Cuotas_IVA(Pt) += Fila.Importe_IVA2
                End If
                If Fila.Base3 <> 0 Then
                    Pt = 0
                    For x As Integer = 0 To 99
                        If Porcentajes_IVA(x) = Fila.IVA3 Then Pt = x : Exit For
                        If Bases_IVA(x) <> 0 Then Pt = x + 1
                    Next x
                    Porcentajes_IVA(Pt) = Fila.IVA3
                    Bases_IVA(Pt) += Fila.Base3
                    Cuotas_IVA(Pt) += Fila.Importe_IVA3
                End If
                If Fila.Base4 <> 0 Then
                    Pt = 0
                    For x As Integer = 0 To 99
                        If Porcentajes_IVA(x) = Fila.IVA4 Then Pt = x : Exit For
                        If Bases_IVA(x) <> 0 Then Pt = x + 1
                    Next x
                    Porcentajes_IVA(Pt) = Fila.IVA4
                    Bases_IVA(Pt) += Fila.Base4
                    Cuotas_IVA(Pt) += Fila.Importe_IVA4
                End If
                If Fila.Base5 <> 0 Then
                    Pt = 0
                    For x As Integer = 0 To 99
                        If Porcentajes_IVA(x) = Fila.IVA5 Then Pt = x : Exit For
                        If Bases_IVA(x) <> 0 Then Pt = x + 1
                    Next x
                    Porcentajes_IVA(Pt) = Fila.IVA5
                    Bases_IVA(Pt) += Fila.Base5
                    Cuotas_IVA(Pt) += Fila.Importe_IVA5
                End If
                ' Term is updated only after the row is processed, so the next row can detect a
                ' terminal change.
                Term = Fila.Terminal
            Next
            ' Final flush for the last terminal, which the loop never writes because no change
            ' follows it. With no rows all bases are zero, so nothing is added.
            For x As Integer = 0 To 99
                If Bases_IVA(x) <> 0 Then
                    Dt_ResumenIVA.AddIvaRow(x, CapaUtil.zSQL.FechaMinima, Porcentajes_IVA(x), Bases_IVA(x), Cuotas_IVA(x), 0, 0, 0, NombreImpuesto, " ", " ", Term)
                End If
            Next
            Dim Descripcion As String
            ' The descriptions of the two ends of the terminal range are stored as parameters so
            ' the report can show them.
            Descripcion = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            AsignarParametro("DescTermIni", Descripcion, True)

            Descripcion = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            AsignarParametro("DescTermFin", Descripcion, True)


            ' Binding happens last, after both Dt and Dt_ResumenIVA are complete.
            EnlazarListado(Dt)

            EnlazarSublistado("ResumenIva", Dt_ResumenIVA)

        End Sub
    End Class
End Class
