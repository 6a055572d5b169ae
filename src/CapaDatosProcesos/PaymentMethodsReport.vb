' Produces a per-day payment method table. Payments within the terminal, payment-date and shift
' ranges are loaded, and the distinct methods found fill up to twelve numbered slots. The rows,
' walked in date order, are summed into one output row per payment date. Captions v1 to v12
' receive the names of the methods in those slots, so the slot a method lands in decides both its
' amount column and its heading.
Imports CapaUtil

Partial Class SalesReports
    Public Class PaymentMethodsReport : Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim dt_Formas_Pago As New DsInformes.General1DataTable
            Dim Id_Dt_Formas_Pago As Integer
            Dim FormasPago() As Integer = Nothing
            Dim num_formas_pago As Integer
            Dim Fila_Formas_Pago_Nuevo As DsInformesPuente.DtFormasPagoNuevoRow
            Dim Tabla_Formas_Pago_Nuevo As New DsInformesPuente.DtFormasPagoNuevoDataTable
            ' The date range filters on each payment's own Fecha_Pago rather than on the document
            ' date, and the output rows are grouped by that same date.
            Dim vForward_Fecha As String = "Documentos_Pagos.Fecha_Pago >= "
            Dim vBack_Fecha As String = "Documentos_Pagos.Fecha_Pago <= "
            Dim sql_FP As String
            Dim fecha_ant As Date
            Dim veces As Decimal = 0

            If ParametroSQL("Turno") = "'T'" Then
                sql_FP = "Documentos_Cabecera.Tipo <> 4 AND Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & vForward_Fecha & ParametroSQL("FechaInicial") & " AND " & vBack_Fecha & ParametroSQL("FechaFinal")
            Else
                sql_FP = "Documentos_Cabecera.Tipo <> 4 AND Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & vForward_Fecha & ParametroSQL("FechaInicial") & " AND " & vBack_Fecha & ParametroSQL("FechaFinal") & " AND Documentos_Cabecera.Turno = " & ParametroSQL("Turno")
            End If
            Tabla_Formas_Pago_Nuevo = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(sql_FP)

            Id_Dt_Formas_Pago = -1
            'Cogemos las Formas de Pago que tenemos en Resumen de Cierre
            For Each Fila_Formas_Pago_Nuevo In Tabla_Formas_Pago_Nuevo.Select("", "Forma_Pago")
                ' Rows are read sorted by Forma_Pago, so comparing with the last code kept yields
                ' each code once. num_formas_pago is raised before storing, so codes start at
                ' index 1 and index 0 stays 0.
                If CInt(Fila_Formas_Pago_Nuevo.Forma_Pago) <> Id_Dt_Formas_Pago Then
                    Id_Dt_Formas_Pago = Fila_Formas_Pago_Nuevo.Forma_Pago
                    num_formas_pago = num_formas_pago + 1
                    If num_formas_pago = 0 Then
                        ReDim FormasPago(0)
                    Else
                        ReDim Preserve FormasPago(num_formas_pago)
                    End If
                    FormasPago(num_formas_pago) = Id_Dt_Formas_Pago
                End If
            Next

            Dim num_grupal As Integer
            Dim formas_grupal(12) As Integer
            Dim Importe_Por_Forma_Pago(12) As Decimal
            num_grupal = 0
            ' Copies up to twelve codes greater than zero into slots 1 to 12 of formas_grupal in
            ' ascending code order. Slot 0 is unused, and methods beyond the twelfth get no slot,
            ' so their payments are not added to any amount below.
            For u As Integer = 0 To num_formas_pago
                If num_grupal = 12 Then Exit For 'Para limitar a 12 formas de pago
                If FormasPago IsNot Nothing AndAlso FormasPago(u) > 0 Then
                    num_grupal = num_grupal + 1
                    formas_grupal(num_grupal) = FormasPago(u)
                End If
            Next

            ' FechaMinima marks that no date has been seen yet, so the first row never triggers a
            ' write.
            fecha_ant = zSQL.FechaMinima

            ' Rows arrive sorted by date. When the date changes, the sums for the previous date
            ' are written as one row numbered by veces and then reset. For example, with methods 3
            ' and 5 in slots 1 and 2, payments D1/3/10, D1/5/4 and D2/3/7 give row 1 for D1 with
            ' 10 and 4, and row 2 for D2 with 7 and 0.
            For Each Fila_Formas_Pago_Nuevo In Tabla_Formas_Pago_Nuevo.Select("", "Fecha_Pago,Forma_Pago")
                If Fila_Formas_Pago_Nuevo.Fecha_Pago <> fecha_ant And fecha_ant <> zSQL.FechaMinima Then
                    veces = veces + 1
                    ' The argument order is not sequential: amounts 1-10, codes 1-6, amounts
                    ' 11-12, codes 7-9, blank texts, then codes 10-12. Keep this order when
                    ' changing the slots.
                    dt_Formas_Pago.AddGeneral1Row(veces, fecha_ant, Importe_Por_Forma_Pago(1), Importe_Por_Forma_Pago(2), Importe_Por_Forma_Pago(3), Importe_Por_Forma_Pago(4), Importe_Por_Forma_Pago(5), Importe_Por_Forma_Pago(6), Importe_Por_Forma_Pago(7), Importe_Por_Forma_Pago(8), Importe_Por_Forma_Pago(9), Importe_Por_Forma_Pago(10), formas_grupal(1), formas_grupal(2), formas_grupal(3), formas_grupal(4), formas_grupal(5), formas_grupal(6), Importe_Por_Forma_Pago(11), Importe_Por_Forma_Pago(12), formas_grupal(7), formas_grupal(8), formas_grupal(9), "", "", "", "", "", "", "", "", "", formas_grupal(10), formas_grupal(11), formas_grupal(12), 0, 0)
                    For cont As Integer = 1 To 12
                        Importe_Por_Forma_Pago(cont) = 0
                    Next
                End If
                For cont As Integer = 1 To 12
                    If Fila_Formas_Pago_Nuevo.Forma_Pago = formas_grupal(cont) Then
                        Importe_Por_Forma_Pago(cont) += Fila_Formas_Pago_Nuevo.Importe_Pago
                        Exit For
                    End If
                Next
                fecha_ant = Fila_Formas_Pago_Nuevo.Fecha_Pago

            Next
            ' Writes the last date, which the loop never writes because no later date follows it;
            ' this is skipped when no payments were read.
            If fecha_ant <> zSQL.FechaMinima Then
                veces = veces + 1
                dt_Formas_Pago.AddGeneral1Row(veces, fecha_ant, Importe_Por_Forma_Pago(1), Importe_Por_Forma_Pago(2), Importe_Por_Forma_Pago(3), Importe_Por_Forma_Pago(4), Importe_Por_Forma_Pago(5), Importe_Por_Forma_Pago(6), Importe_Por_Forma_Pago(7), Importe_Por_Forma_Pago(8), Importe_Por_Forma_Pago(9), Importe_Por_Forma_Pago(10), formas_grupal(1), formas_grupal(2), formas_grupal(3), formas_grupal(4), formas_grupal(5), formas_grupal(6), Importe_Por_Forma_Pago(11), Importe_Por_Forma_Pago(12), formas_grupal(7), formas_grupal(8), formas_grupal(9), "", "", "", "", "", "", "", "", "", formas_grupal(10), formas_grupal(11), formas_grupal(12), 0, 0)
            End If
            For cont As Integer = 1 To 12
                Importe_Por_Forma_Pago(cont) = 0
            Next

            Dim txtVTI As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            Dim txtVTF As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            ' Captions follow the slots of formas_grupal, matching the amount columns filled
            ' above; slots with no method hold code 0.
            Dim txtFP1 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(1))
            Dim txtFP2 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(2))
            Dim txtFP3 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(3))
            Dim txtFP4 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(4))
            Dim txtFP5 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(5))
            Dim txtFP6 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(6))
            Dim txtFP7 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(7))
            Dim txtFP8 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(8))
            Dim txtFP9 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(9))
            Dim txtFP10 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(10))
            Dim txtFP11 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(11))
            Dim txtFP12 As String = PaymentFormNames.FindPaymentMethod(formas_grupal(12))

            AsignarParametro("DescTermIni", txtVTI, True)
            AsignarParametro("DescTermFin", txtVTF, True)

            AsignarParametro("v1", txtFP1, True)
            AsignarParametro("v2", txtFP2, True)
            AsignarParametro("v3", txtFP3, True)
            AsignarParametro("v4", txtFP4, True)
            AsignarParametro("v5", txtFP5, True)
            AsignarParametro("v6", txtFP6, True)
            AsignarParametro("v7", txtFP7, True)
            AsignarParametro("v8", txtFP8, True)
            AsignarParametro("v9", txtFP9, True)
            AsignarParametro("v10", txtFP10, True)
            AsignarParametro("v11", txtFP11, True)
            AsignarParametro("v12", txtFP12, True)

            AsignarParametro("xTitulo", TituloListado, True)


            EnlazarListado(dt_Formas_Pago)

        End Sub
    End Class
End Class
