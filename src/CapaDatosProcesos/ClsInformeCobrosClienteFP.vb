' Lists Tipo 3 documents that are neither invoiced nor blocked from invoicing, for a range of
' terminals, dates, shifts and customers, one line per payment, plus a summary by payment method.
' GenerarDatos builds its WHERE text from OpcionListar and Turno, then adds conditions on
' invoicing and on the customer range. It joins document headers to their payments and walks the
' rows in document-number order. During that walk it fills the class-level dtAlbaranesNuevo and
' adds up amounts by payment code in two arrays; a later loop turns those arrays into
' dtAlbaranesNuevoDos rows. Finally it sets terminal-description parameters and binds both the
' main list and the payment subreport.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports3

Partial Public Class DeliveryNoteListing
    Inherits ParameterListing
    ''' <summary>
    ''' Main listing rows, one per joined payment row of each document, filled by GenerarDatos.
    ''' </summary>
    Private dtAlbaranesNuevo As New DsInformesDos.DtAlbaranesNuevoDataTable
    ''' <summary>
    ''' Subreport rows, one per payment code seen that is not zero.
    ''' </summary>
    Private dtAlbaranesNuevoDos As New DsInformes.FpDataTable

#Region "Rutinas generadoras de datos"

    Protected Overrides Sub GenerarDatos()

        Dim dtAlbaranesNuevoAux As New DsInformesDos.DtAlbaranesNuevoDataTable
        Dim dtTerminales As New DsTerminales.TerminalesDataTable
        Dim dtFormasDePago As New DsFormasDePago.FormasDePagoDataTable
        Dim drAlbaranesNuevoAux As DsInformesDos.DtAlbaranesNuevoRow
        Dim cadSql_Nueva As String
        Dim cadSqlFrom_Nueva As String
        Dim strDescFP As String
        ' The customer range is read as Integer and added straight into the filter text.
        Dim clienteinicial As Integer = ParametroInt("ClienteInicial")
        Dim clientefinal As Integer = ParametroInt("ClienteFinal")

        '------------------------------------------------------
        'Construyo las condiciones WHERE de las consultas
        '------------------------------------------------------

        Dim strFiltro As String = ""

        If ParametroSQL("OpcionListar") = "'T'" Then

            If ParametroSQL("Turno") = "'T'" Then
                ' 'T' uses the numeric terminal range; a Turno of 'T' leaves the shift unfiltered.
                strFiltro = "Tipo = 3" & " AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                strFiltro = "Tipo = 3" & " AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

        End If

        If ParametroSQL("OpcionListar") = "'L'" Then

            Dim strComparadorTerminal As String = ""
            strComparadorTerminal = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
            ' An empty "()" result is replaced so that a real condition still follows the "AND".
            If (strComparadorTerminal.Trim = "()") Then strComparadorTerminal = " (Terminal = 0) "
            If ParametroSQL("Turno") = "'T'" Then
                strFiltro = "Tipo = 3" & " AND" & strComparadorTerminal & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                strFiltro = "Tipo = 3" & " AND" & strComparadorTerminal & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

        End If

        If ParametroSQL("OpcionListar") = "'G'" Then

            Dim strComparadorTerminal As String = ""
            strComparadorTerminal = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
            If (strComparadorTerminal.Trim = "()") Then strComparadorTerminal = " (Terminal = 0) "
            If ParametroSQL("Turno") = "'T'" Then
                strFiltro = "Tipo = 3" & " AND" & strComparadorTerminal & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                strFiltro = "Tipo = 3" & " AND" & strComparadorTerminal & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

        End If
        ' Added after whichever branch ran: only documents that are not invoiced and not blocked
        ' from invoicing, within the customer range.
        strFiltro = strFiltro & " AND Facturado = 'False' AND FacturacionBloqueada = 'False' AND Codigo_Cliente >= " & clienteinicial & " AND Codigo_Cliente <= " & clientefinal

        cadSql_Nueva = "dbo.Documentos_Cabecera.Serie, " &
            "dbo.Documentos_Cabecera.Numero, " &
            "dbo.Documentos_Cabecera.Fecha, " &
            "dbo.Documentos_Cabecera.Numero_Documento, " &
            "dbo.Documentos_Cabecera.Codigo_Cliente, " &
            "dbo.Documentos_Cabecera.Nombre_Cliente, " &
            "dbo.Documentos_Cabecera.Total_Documento, " &
            "dbo.Documentos_Pagos.Importe_Pago, " &
            "dbo.Documentos_Pagos.Forma_Pago"

        ' The LEFT OUTER JOIN keeps documents that have no payments, which come back once with a
        ' null Forma_Pago and Importe_Pago; a document with n payments comes back n times.
        cadSqlFrom_Nueva = "dbo.Documentos_Cabecera LEFT OUTER JOIN " &
            "dbo.Documentos_Pagos ON " &
            "dbo.Documentos_Cabecera.Serie = dbo.Documentos_Pagos.Serie AND " &
            "dbo.Documentos_Cabecera.Numero = dbo.Documentos_Pagos.Numero"

        ' Ordering by Numero_Documento and then Numero keeps each document's payment rows
        ' together, which the grouping in the loop below depends on.
        Ta.Fill(dtAlbaranesNuevoAux,
                cadSql_Nueva,
                cadSqlFrom_Nueva,
                strFiltro,
                "Numero_Documento,Numero",
                False,
                True,
                "")

        ' Both arrays are indexed by payment code, so codes must lie in 0 to 99; arrFormasDePago
        ' stores each code at its own index to mark it as seen.
        Dim arrFormasDePago(99) As Decimal
        Dim arrImportesFormasDePago(99) As Decimal
        Dim NumDocuFactu As String = ""

        For Each drAlbaranesNuevoAux In dtAlbaranesNuevoAux.Select()

            ' When the document number changes, the marker is cleared so this row is treated as
            ' the first row of a new document.
            If NumDocuFactu <> "" And NumDocuFactu <> drAlbaranesNuevoAux.Numero_Documento Then
                NumDocuFactu = ""
            End If

            ' A document without payments gets code 0 and amount 0; index 0 of arrFormasDePago
            ' then stays 0, so the summary loop never lists it.
            If drAlbaranesNuevoAux.IsForma_PagoNull() Then
                drAlbaranesNuevoAux.Forma_Pago = 0
                drAlbaranesNuevoAux.Importe_Pago = 0
            End If

            strDescFP = PaymentFormNames.FindPaymentMethod(drAlbaranesNuevoAux.Forma_Pago)
            drAlbaranesNuevoAux.DescripcionFP = strDescFP

            arrFormasDePago(drAlbaranesNuevoAux.Forma_Pago) = drAlbaranesNuevoAux.Forma_Pago
            arrImportesFormasDePago(drAlbaranesNuevoAux.Forma_Pago) += drAlbaranesNuevoAux.Importe_Pago

            ' The first row of a document carries Total_Documento and a final value of 1; later
            ' rows carry a total of 0 and a value of 2, so the document total is counted once.
            ' Example: a document totalling 15 with payments of 10 (code 1) and 5 (code 2) yields
            ' (15, …, 10, 1, …, 1), then (0, …, 5, 2, …, 2).
            If NumDocuFactu = "" Then
                dtAlbaranesNuevo.AddDtAlbaranesNuevoRow(drAlbaranesNuevoAux.Total_Documento, drAlbaranesNuevoAux.Fecha, drAlbaranesNuevoAux.Numero_Documento, drAlbaranesNuevoAux.Numero, drAlbaranesNuevoAux.Codigo_Cliente, drAlbaranesNuevoAux.Nombre_Cliente, drAlbaranesNuevoAux.Serie, drAlbaranesNuevoAux.Importe_Pago, drAlbaranesNuevoAux.Forma_Pago, drAlbaranesNuevoAux.DescripcionFP, 1)
            End If
            If NumDocuFactu = drAlbaranesNuevoAux.Numero_Documento Then
                dtAlbaranesNuevo.AddDtAlbaranesNuevoRow(0, drAlbaranesNuevoAux.Fecha, drAlbaranesNuevoAux.Numero_Documento, drAlbaranesNuevoAux.Numero, drAlbaranesNuevoAux.Codigo_Cliente, drAlbaranesNuevoAux.Nombre_Cliente, drAlbaranesNuevoAux.Serie, drAlbaranesNuevoAux.Importe_Pago, drAlbaranesNuevoAux.Forma_Pago, drAlbaranesNuevoAux.DescripcionFP, 2)
            End If

            ' Kept so the next row can be compared with this document number.
            NumDocuFactu = drAlbaranesNuevoAux.Numero_Documento

        Next

        ' Accepts the added rows, so their RowState is Unchanged before the table is bound.
        dtAlbaranesNuevo.AcceptChanges()

        Dim contador As Integer = 0
        ' Checks indexes 0 to 99 and adds one summary row for each code seen, carrying the code,
        ' its total amount and its description.
        Do
            If arrFormasDePago(contador) <> 0 Then
                strDescFP = PaymentFormNames.FindPaymentMethod(arrFormasDePago(contador))
                dtAlbaranesNuevoDos.AddFpRow(contador, zSQL.FechaMinima, arrFormasDePago(contador), arrImportesFormasDePago(contador), 0, 0, 0, 0, strDescFP, "", "", 0)
            End If
            contador += 1
        Loop Until contador > 99

        Ta.FillMasivo(dtTerminales, "*", "Terminales", "", "", False, True, "")
        ' strDescFP is reused here to hold the descriptions of the first and last terminals, which
        ' are passed to the report as the DescTermIni and DescTermFin parameters.
        strDescFP = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
        AsignarParametro("DescTermIni", strDescFP, True)
        strDescFP = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
        AsignarParametro("DescTermFin", strDescFP, True)

        EnlazarListado(dtAlbaranesNuevo)
        ' The payment-method totals feed the subreport named xDesgloseFormasDePago, while the main
        ' list shows the per-payment document rows.
        EnlazarSublistado("xDesgloseFormasDePago", dtAlbaranesNuevoDos)

    End Sub

#End Region

End Class

End Class
