' Loads the terminals in a chosen code range and the headers of five document types for those
' terminals, then gives each header a payment method before binding everything to a report. One
' shared filter string, strWhere, feeds all five header queries and the payment-method query, so
' the header tables and the payment lookup cover the same terminals, dates and shift. Payment
' methods are matched in memory after all the loads, so each table must be filled before its loop
' runs. The terminal table drives the main listing, and each document table becomes a named
' sub-listing.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports

    ''' <summary>
    ''' Relies on ParametroSQL, Ta, AsignarParametro and the Enlazar methods inherited from
    ''' ParameterListing, and does all its work in the GenerarDatos override.
    ''' </summary>
    Public Class TerminalDocumentReport
        Inherits ParameterListing

        ''' <summary>
        ''' Every query shares the terminal and date range. All of them also share the
        ''' shift filter.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' There is one typed table per document type, and each has a Forma_Pago column that no
            ' column list below selects, so the lookup loops fill it.
            Dim dtTickets As New DsEspecialDos.DtDocCabe11DataTable
            Dim rwTickets As DsEspecialDos.DtDocCabe11Row
            Dim dtFacturas As New DsEspecialDos.DtDocCabe12DataTable
            Dim rwFacturas As DsEspecialDos.DtDocCabe12Row
            Dim dtFacAlb As New DsEspecialDos.DtDocCabe13DataTable
            Dim rwFacAlb As DsEspecialDos.DtDocCabe13Row
            Dim dtFacRec As New DsEspecialDos.DtDocCabe14DataTable
            Dim rwFacRec As DsEspecialDos.DtDocCabe14Row
            Dim dtAlbaranes As New DsInformesDos.DtAlbaranesDataTable
            Dim rwAlbaran As DsInformesDos.DtAlbaranesRow
            Dim dtTerminal As New DsTerminales.TerminalesDataTable
            Dim strTerminales As String
            Dim strWhere As String
            Dim strTickets As String
            Dim strFacturas As String
            Dim strFacAlb As String
            Dim strFacRec As String
            Dim strAlbaranes As String

            'Cargamos la tabla de terminales
            strTerminales = "Codigo >= " & ParametroSQL("TerminalInicial") & " AND " &
                            "Codigo <= " & ParametroSQL("TerminalFinal")

            ' ParametroSQL returns values already formatted as SQL literals, so the shift is
            ' compared with the quoted text 'T'. In that case no Turno clause is added and every
            ' shift is included; any other value is appended as a Turno equality.
            If ParametroSQL("Turno") = "'T'" Then
                strWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                           "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                           "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                           "Fecha <= " & ParametroSQL("FechaFinal")

            Else
                strWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                           "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                           "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                           "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                           "Turno = " & ParametroSQL("Turno")
            End If

            ' Fills every column of Terminales in the code range, with Codigo passed as the final
            ' ordering argument as in the other loads.
            Ta.FillMasivo(dtTerminal, "*", "Terminales", strTerminales, "Codigo")

            ' The first four header queries share one column list and one ordering and differ only
            ' in the Tipo literal: 6, 2, 4 and 5.
            strTickets = strWhere & " AND Tipo = 6"
            Ta.FillMasivo(dtTickets, "Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3," &
                                     "Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
                                     "Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales,Serie",
                          "Documentos_Cabecera",
                          strTickets,
                          "Terminal,Fecha,Numero")

            strFacturas = strWhere & " AND Tipo = 2"
            Ta.FillMasivo(dtFacturas, "Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3," &
                                      "Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
                                      "Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales,Serie",
                          "Documentos_Cabecera",
                          strFacturas,
                          "Terminal,Fecha,Numero")

            ' This filter is built from strWhere, so type 4 documents follow the chosen shift
            ' like the other document types.
            strFacAlb = strWhere & " AND Tipo = 4"
            Ta.FillMasivo(dtFacAlb, "Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3," &
                                    "Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
                                    "Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales,Serie",
                          "Documentos_Cabecera",
                          strFacAlb,
                          "Terminal,Fecha,Numero")


            strFacRec = strWhere & " AND Tipo = 5"
            Ta.FillMasivo(dtFacRec, "Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3," &
                                        "Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
                                        "Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales,Serie",
                          "Documentos_Cabecera",
                          strFacRec,
                          "Terminal,Fecha,Numero")

            ' Type 3 rows are limited to those whose Facturado and FacturacionBloqueada are both
            ' 'False', and only this list also selects Facturado so it reaches DtAlbaranes.
            strAlbaranes = strWhere & " AND Tipo = 3 AND Facturado = 'False' AND FacturacionBloqueada = 'False'"
            Ta.FillMasivo(dtAlbaranes, "Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3," &
                                       "Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
                                       "Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales,Facturado,Serie",
                              "Documentos_Cabecera",
                              strAlbaranes,
                              "Terminal,Fecha,Numero")

            Dim frmFormasPago As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim rwFormasPago As DsInformesPuente.DtFormasPagoNuevoRow
            Dim lista() As DataRow
            Dim n As Integer

            ' Payment rows are fetched once with the same strWhere as the headers, and each header
            ' is then looked up in this in-memory table instead of issuing one query per document.
            frmFormasPago = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(strWhere)

            lista = dtTickets.Select()


            For n = 0 To lista.Length - 1
                rwTickets = CType(lista(n), DsEspecialDos.DtDocCabe11Row)
                ' Reset to 0 first, so a header with no matching payment row ends with Forma_Pago
                ' 0.
                rwTickets.Forma_Pago = 0

                Dim lista2() As DataRow
                lista2 = frmFormasPago.Select("Serie = " & zSQL.Cadena(rwTickets.Serie) & " AND Numero = " & rwTickets.Numero & " AND Linea = 1")

                Dim j As Integer

                For j = 0 To lista2.Length - 1
                    rwFormasPago = CType(lista2(j), DsInformesPuente.DtFormasPagoNuevoRow)
                    rwTickets.Forma_Pago = rwFormasPago.Forma_Pago

                    ' Exit For keeps only the first matching row, so if several payment rows share
                    ' the key, only one payment method is recorded.
                    Exit For
                Next
            Next
            ' AcceptChanges turns the Forma_Pago edits into the rows' original values, so the
            ' table holds no pending modifications. Nothing is written to the database here.
            dtTickets.AcceptChanges()

            Dim lista20() As DataRow
            lista20 = dtFacturas.Select()

            Dim p As Integer

            ' Runs the same payment lookup as the ticket loop, this time on the Tipo 2 headers.
            ' The Tipo 4, 5 and 3 loops below repeat it unchanged.
            For p = 0 To lista20.Length - 1
                rwFacturas = CType(lista20(p), DsEspecialDos.DtDocCabe12Row)
                rwFacturas.Forma_Pago = 0


                Dim lista202() As DataRow
                lista202 = frmFormasPago.Select("Serie = " & zSQL.Cadena(rwFacturas.Serie) & " AND Numero = " & rwFacturas.Numero & " AND Linea = 1")

                Dim q As Integer

                For q = 0 To lista202.Length - 1
                    rwFormasPago = CType(lista202(q), DsInformesPuente.DtFormasPagoNuevoRow)
                    rwFacturas.Forma_Pago = rwFormasPago.Forma_Pago

                    Exit For
                Next
            Next
            dtFacturas.AcceptChanges()


            Dim lista22() As DataRow
            lista22 = dtFacAlb.Select()

            Dim t As Integer

            For t = 0 To lista22.Length - 1
                rwFacAlb = CType(lista22(t), DsEspecialDos.DtDocCabe13Row)
                rwFacAlb.Forma_Pago = 0

                Dim lista222() As DataRow
                Dim z As Integer

                lista222 = frmFormasPago.Select("Serie = " & zSQL.Cadena(rwFacAlb.Serie) & " AND Numero = " & rwFacAlb.Numero & " AND Linea = 1")

                For z = 0 To lista222.Length - 1
                    rwFormasPago = CType(lista222(z), DsInformesPuente.DtFormasPagoNuevoRow)
                    rwFacAlb.Forma_Pago = rwFormasPago.Forma_Pago

                    Exit For
                Next

            Next

            dtFacAlb.AcceptChanges()


            Dim lista23() As DataRow
            lista23 = dtFacRec.Select()

            Dim t2 As Integer

            For t2 = 0 To lista23.Length - 1
                rwFacRec = CType(lista23(t2), DsEspecialDos.DtDocCabe14Row)
                rwFacRec.Forma_Pago = 0


                Dim lista232() As DataRow
                Dim z2 As Integer

                lista232 = frmFormasPago.Select("Serie = " & zSQL.Cadena(rwFacRec.Serie) & " AND Numero = " & rwFacRec.Numero & " AND Linea = 1")

                For z2 = 0 To lista232.Length - 1
                    rwFormasPago = CType(lista232(z2), DsInformesPuente.DtFormasPagoNuevoRow)
                    rwFacRec.Forma_Pago = rwFormasPago.Forma_Pago

                    Exit For
                Next
            Next
            dtFacRec.AcceptChanges()

            'dtAlbaranes
            Dim lista24() As DataRow
            lista24 = dtAlbaranes.Select()

            ' The t2 index from the previous loop is reused. The For overwrites its old value.
            For t2 = 0 To lista24.Length - 1
                rwAlbaran = CType(lista24(t2), DsInformesDos.DtAlbaranesRow)
                rwAlbaran.Forma_Pago = 0

                Dim lista242() As DataRow
                Dim z2 As Integer

                lista242 = frmFormasPago.Select("Serie = " & zSQL.Cadena(rwAlbaran.Serie) & " AND Numero = " & rwAlbaran.Numero & " AND Linea = 1")

                For z2 = 0 To lista242.Length - 1
                    rwFormasPago = CType(lista242(z2), DsInformesPuente.DtFormasPagoNuevoRow)
                    rwAlbaran.Forma_Pago = rwFormasPago.Forma_Pago

                    Exit For
                Next
            Next
            dtAlbaranes.AcceptChanges()

            ' The v1 report parameter receives the listing title.
            AsignarParametro("v1", TituloListado)

            ' Terminals form the main listing. TicMesa, Facturas, FacAlba, FacRec and Albaranes
            ' are the names the document tables are bound under as sub-listings.
            EnlazarListado(dtTerminal)
            EnlazarSublistado("TicMesa", dtTickets)
            EnlazarSublistado("Facturas", dtFacturas)
            EnlazarSublistado("FacAlba", dtFacAlb)
            EnlazarSublistado("FacRec", dtFacRec)

            EnlazarSublistado("Albaranes", dtAlbaranes)

        End Sub

    End Class

End Class
