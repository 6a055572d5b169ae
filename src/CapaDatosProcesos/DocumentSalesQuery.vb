' Loads the POS documents of one terminal within a date range into a DsDocumentos dataset,
' optionally one page at a time, and returns them in a PosDocumentsLoader together with employee
' data, tender data, a total count and a list of document types. LoadDocuments builds a single
' WHERE filter and a header SELECT from it. That SELECT is then reused as a derived table, so
' payments, lines and the configuration-dependent fastfood, menus, packs, supplements and
' treatments rows all belong to exactly the same headers. Any failed select ends the call at once
' with an error-scoped loader. The three fields are dereferenced here but never assigned, so they
' must already be set before the call.
Imports System.Data.SqlClient
Imports LantaZa
Imports CapaDatos
Imports CapaUtil

Public Class DocumentSalesQuery
    ''' <summary>
    ''' Runs every count and select query issued by LoadDocuments.
    ''' </summary>
    Private moSesion As SessionContext
    ''' <summary>
    ''' Supplies, through ObtenerEmpleados, the employee data for the ids collected from the loaded
    ''' headers and lines.
    ''' </summary>
    Private moEmpleados As DocumentPrinter
    ''' <summary>
    ''' Supplies the tender list through ObtenerFormasPago; this call takes no filter.
    ''' </summary>
    Private moFormasPago As ReceiptTemplate

    ''' <summary>
    ''' pageNumer counts from 1 because the offset is (pageNumer - 1) * pageSize. A pageSize of 0,
    ''' or -1 for either argument, turns paging off and loads every matching header.
    ''' </summary>
    Public Function LoadDocuments(ByVal terminal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal types As IEnumerable(Of WebLink_Enums.EnumDocumentType), ByVal pageNumer As Integer, ByVal pageSize As Integer) As PosDocumentsLoader
        ' A zero page size disables paging: pageNumer becomes -1, so the OFFSET/FETCH clause
        ' further down is skipped.
        If (pageSize = 0) Then
            pageNumer = -1
        End If

        ' Every result table is filled into this one dataset, and its table and column names are
        ' also used to build the count query.
        Dim dsDocumentos As New DsDocumentos
        Dim liDocsType As New List(Of Integer)
        Dim liDocsTypeString As New List(Of String)

        ' montamos filtro por tipo de documento
        Dim condiDocType As String = ""

        ' Each requested type adds its integer code at most once. Only liDocsTypeString feeds the
        ' SQL, while liDocsType serves just the duplicate check. An empty types sequence adds no
        ' codes and therefore no type filter.
        For Each doc In types
            Select Case doc
                ' Indistinto anywhere in types drops every code collected so far and ends the
                ' loop, so no type filter applies.
                Case WebLink_Enums.EnumDocumentType.Indistinto
                    liDocsTypeString.Clear()
                    Exit For ' para estos casos, no filtramos por tipo
                Case Else
                    If Not liDocsType.Contains(CInt(doc)) Then
                        ' FacturaSimplificada expands to two codes. For example, types
                        ' {FacturaSimplificada, X} produce the condition "Tipo IN(2,6,<code of
                        ' X>)".
                        If doc = WebLink_Enums.EnumDocumentType.FacturaSimplificada Then
                            liDocsType.AddRange({2, 6})
                            liDocsTypeString.AddRange({"2", "6"})
                        Else
                            liDocsType.Add(CType(doc, Integer))

                            liDocsTypeString.Add(CInt(doc).ToString)
                        End If
                    End If
            End Select

        Next

        ' When no codes remain, whether because none were requested or because Indistinto cleared
        ' them, no Tipo condition is added and every type for the terminal and dates is returned.
        If liDocsTypeString.Count > 0 Then
            condiDocType = " AND Documentos_Cabecera.Tipo IN(" & String.Join(",", liDocsTypeString) & ")"
        End If

        Dim sQueryFiltrado As String
        ' The same filter text feeds both the count and the header query, so the total and the
        ' page always describe the same set of documents. The date condition comes from
        ' zSQL.FechaEntre.
        sQueryFiltrado = $"WHERE Documentos_Cabecera.Terminal = {terminal} AND 
                                                            {zSQL.FechaEntre("Documentos_Cabecera.Fecha", fechaDesde, fechaHasta)} " & condiDocType


        ' At this point the query has no paging. The count below uses only the filter, so
        ' lnTotalDocumentos counts all matching headers rather than just one page, and it falls
        ' back to -1 when the scalar's Value is Nothing.
        Dim sQueryDocs As String
        sQueryDocs = $"SELECT *
                                      FROM Documentos_Cabecera
                                      {sQueryFiltrado}"


        'Pedir total documentos con el filtro
        Dim lnTotalDocumentos As Long = If(moSesion.ExecuteScalar(
            String.Format("SELECT Count({1}.{0}) FROM {1} {2}", dsDocumentos.Documentos_Cabecera.NumeroColumn.ColumnName, dsDocumentos.Documentos_Cabecera.TableName, sQueryFiltrado),
            New List(Of SqlParameter)).Value, -1)

        ' Example: page 3 with a size of 20 gives pageStart = (3 - 1) * 20 = 40, so the query
        ' skips 40 rows and fetches the next 20.
        Dim pageStart As Integer = (pageNumer - 1) * pageSize

        ' SQL Server requires ORDER BY for OFFSET/FETCH. Ordering by date and then number also
        ' keeps the pages stable across calls.
        If pageNumer <> -1 AndAlso pageSize <> -1 Then
            sQueryDocs &= $" ORDER BY Documentos_Cabecera.Fecha ASC, Documentos_Cabecera.Numero ASC OFFSET {pageStart} ROWS FETCH NEXT  {pageSize} ROWS ONLY"
        End If


        ' Headers load first. Every child query below wraps sQueryDocs, including its paging, so
        ' those children follow the same page.
        If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Cabecera, sQueryDocs) Then
            Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
        End If

        Dim sQuery As String
        ' Payments are matched to the page's headers through the Serie and Numero pair.
        sQuery = $"SELECT Documentos_Pagos.*
                        FROM Documentos_Pagos INNER JOIN ({sQueryDocs}) as DocsCabe ON DocsCabe.Serie = Documentos_Pagos.Serie AND DocsCabe.Numero = Documentos_Pagos.Numero"
        If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Pagos, sQuery) Then
            Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
        End If

        Dim sQueryLineas As String
        sQueryLineas = $"SELECT Documentos_Lineas.*
                        FROM Documentos_Lineas INNER JOIN ({sQueryDocs}) as DocsCabe ON 
                                DocsCabe.Serie = Documentos_Lineas.Serie AND 
                                DocsCabe.Numero = Documentos_Lineas.Numero"
        ' Lines are matched in the same way, and their Empleado values are gathered just below.
        If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Lineas, sQueryLineas) Then
            Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
        End If

        ' Sacamos los empleados de cabeceras y lineas
        Dim liEmpleados As New List(Of Integer)

        ' cargamos cabeceras
        For Each dr As DsDocumentos.Documentos_CabeceraRow In dsDocumentos.Documentos_Cabecera.Select()
            ' The opening and closing employee of every header, then the employee of every line,
            ' are gathered without repeats. For example, headers with 5/7 and 5/5 and a line with
            ' 9 give {5, 7, 9}.
            If Not liEmpleados.Contains(CType(dr.Empleado_Apertura, Integer)) Then
                liEmpleados.Add(CType(dr.Empleado_Apertura, Integer))
            End If
            If Not liEmpleados.Contains(CType(dr.Empleado_Cierre, Integer)) Then
                liEmpleados.Add(CType(dr.Empleado_Cierre, Integer))
            End If
        Next
        ' cargamos lineas
        For Each dr As DsDocumentos.Documentos_LineasRow In dsDocumentos.Documentos_Lineas.Select
            If Not liEmpleados.Contains(CType(dr.Empleado, Integer)) Then
                liEmpleados.Add(CType(dr.Empleado, Integer))
            End If
        Next

        ' The employee and tender objects are only read through GetData when the result is built
        ' at the end.
        Dim dsEmpleados As EmployeesQuery = moEmpleados.ObtenerEmpleados(liEmpleados, False)
        dsEmpleados.GetStatus()

        Dim dsFormasPagos As TenderListCommand = moFormasPago.ObtenerFormasPago()
        dsFormasPagos.GetStatus()

        ' Menus, fastfood, packs y suplementos
        If AppConfiguration.abnz() Or AppConfiguration.abod() Then
            ' Either abnz or abod enables the loads of fastfood, menus, packs and supplements
            ' rows, each one joined to the paged header query.
            sQuery = $"SELECT Documentos_Fastfood.*
                        FROM Documentos_Fastfood INNER JOIN ({sQueryDocs}) as DocsCabe ON DocsCabe.Serie = Documentos_Fastfood.Serie AND DocsCabe.Numero = Documentos_Fastfood.Numero"
            If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Fastfood, sQuery) Then
                Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
            End If

            sQuery = $"SELECT Documentos_Menus.*
                        FROM Documentos_Menus INNER JOIN ({sQueryDocs}) as DocsCabe ON 
                                DocsCabe.Serie = Documentos_Menus.Serie AND 
                                DocsCabe.Numero = Documentos_Menus.Numero"
            If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Menus, sQuery) Then
                Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
            End If

            sQuery = $"SELECT Documentos_Packs.*
                        FROM Documentos_Packs INNER JOIN ({sQueryDocs}) as DocsCabe ON 
                                DocsCabe.Serie = Documentos_Packs.Serie AND 
                                DocsCabe.Numero = Documentos_Packs.Numero"
            If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Packs, sQuery) Then
                Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
            End If

            sQuery = $"SELECT Documentos_Suplementos.*
                        FROM Documentos_Suplementos INNER JOIN ({sQueryDocs}) as DocsCabe ON 
                                DocsCabe.Serie = Documentos_Suplementos.Serie AND 
                                DocsCabe.Numero = Documentos_Suplementos.Numero"
            If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Suplementos, sQuery) Then
                Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
            End If

            'rellenar menus de albaranes
            If dsDocumentos.Documentos_Cabecera.Select("Tipo = 4").Length > 0 Then

                ' This runs only when the loaded page contains a header of Tipo 4. Sublines are
                ' tied to those headers through CodSerie and CodNumero, and their own Serie,
                ' Numero and Linea then select further child rows through Linea_Documentos.
                Dim qMenusAlb As String
                qMenusAlb = $"SELECT SubLineasAlbaran.* 
                                FROM SubLineasAlbaran INNER JOIN ({sQueryDocs}) as DocsCabe ON 
                                                SubLineasAlbaran.CodSerie = DocsCabe.Serie And 
                                                SubLineasAlbaran.CodNumero = DocsCabe.Numero"
                ' A failure here also aborts the call before any of the extra rows are merged.
                If Not moSesion.ejecutarSelect(dsDocumentos.SubLineasAlbaran, qMenusAlb) Then
                    Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
                End If


                ' Cargamos los menus
                sQuery = $"SELECT Documentos_Menus.* 
                                                FROM ({qMenusAlb}) As DocsLinAlbaran INNER JOIN Documentos_Menus ON 
                                                    DocsLinAlbaran.Serie = Documentos_Menus.Serie And 
                                                    DocsLinAlbaran.Numero = Documentos_Menus.Numero And 
                                                    DocsLinAlbaran.Linea = Documentos_Menus.Linea_Documentos"
                ' The extra menus are filled into a separate table and then merged, which adds
                ' them to the menus already loaded for the page; Merge matches rows by primary key
                ' when the table defines one.
                Dim primenus As New DsDocumentos.Documentos_MenusDataTable
                If Not moSesion.ejecutarSelect(primenus, sQuery) Then
                    Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
                End If
                dsDocumentos.Documentos_Menus.Merge(primenus)


                ' Cargamos los items del fastfood
                sQuery = $"SELECT Documentos_Fastfood.* 
                                                FROM ({qMenusAlb}) As DocsLinAlbaran INNER JOIN Documentos_Fastfood ON 
                                                    DocsLinAlbaran.Serie = Documentos_Fastfood.Serie And 
                                                    DocsLinAlbaran.Numero = Documentos_Fastfood.Numero And 
                                                    DocsLinAlbaran.Linea = Documentos_Fastfood.Linea_Documentos"
                ' The extra fastfood items follow the same fill-then-merge pattern as the menus
                ' above.
                Dim priffs As New DsDocumentos.Documentos_FastfoodDataTable
                If Not moSesion.ejecutarSelect(priffs, sQuery) Then
                    Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
                End If
                dsDocumentos.Documentos_Fastfood.Merge(priffs)

                ' Cargamos los suplementos
                sQuery = $"SELECT Documentos_Suplementos.* 
                                                FROM ({qMenusAlb}) As DocsLinAlbaran INNER JOIN Documentos_Suplementos ON 
                                                    DocsLinAlbaran.Serie = Documentos_Suplementos.Serie And 
                                                    DocsLinAlbaran.Numero = Documentos_Suplementos.Numero And 
                                                    DocsLinAlbaran.Linea = Documentos_Suplementos.Linea_Documentos"
                ' The extra supplements follow the same fill-then-merge pattern, keyed on the
                ' subline's Linea.
                Dim primsups As New DsDocumentos.Documentos_SuplementosDataTable
                If Not moSesion.ejecutarSelect(primsups, sQuery) Then
                    Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
                End If
                dsDocumentos.Documentos_Suplementos.Merge(primsups)

                ' Cargamos los packs
                sQuery = $"SELECT Documentos_Packs.* 
                                                FROM ({qMenusAlb}) As DocsLinAlbaran INNER JOIN Documentos_Packs ON 
                                                    DocsLinAlbaran.Serie = Documentos_Packs.Serie And 
                                                    DocsLinAlbaran.Numero = Documentos_Packs.Numero And 
                                                    DocsLinAlbaran.Linea = Documentos_Packs.Linea_Documentos"
                ' The extra packs follow the same fill-then-merge pattern, keyed on the subline's
                ' Linea.
                Dim primpacks As New DsDocumentos.Documentos_PacksDataTable
                If Not moSesion.ejecutarSelect(primpacks, sQuery) Then
                    Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
                End If
                dsDocumentos.Documentos_Packs.Merge(primpacks)

            End If

        End If

        ' The treatments load depends only on the aboe flag and is independent of the fastfood
        ' block above.
        If AppConfiguration.aboe() Then
            sQuery = $"SELECT Documentos_Tratamientos.*
                        FROM Documentos_Tratamientos INNER JOIN ({sQueryDocs}) as DocsCabe ON 
                                DocsCabe.Serie = Documentos_Tratamientos.Serie AND 
                                DocsCabe.Numero = Documentos_Tratamientos.Numero"
            If Not moSesion.ejecutarSelect(dsDocumentos.Documentos_Tratamientos, sQuery) Then
                Return New PosDocumentsLoader(PosDocumentsLoader.PosDocumentScope.ErrorRecuperarDatosTablas)
            End If
        End If

        'Ahora vamos con las formas de pago
        Dim liConfFpagoTypes As New List(Of WebLink_Enums.EnumDocumentType) From {WebLink_Enums.EnumDocumentType.TicketBarra}
        ' TicketBarra and Presupuesto are always included; the other types depend on the same
        ' configuration flags used above.
        If AppConfiguration.abnz() OrElse AppConfiguration.abod() Then
            liConfFpagoTypes.Add(WebLink_Enums.EnumDocumentType.FacturaSimplificada)
        End If
        If AppConfiguration.abnk() Then
            liConfFpagoTypes.Add(WebLink_Enums.EnumDocumentType.Recibo)
        End If

        ' Example: with abnz on and abnk off, the list becomes TicketBarra, FacturaSimplificada,
        ' Albaran, FacturaDeAlbaran, Presupuesto.
        If AppConfiguration.abnz() Then
            liConfFpagoTypes.Add(WebLink_Enums.EnumDocumentType.Albaran)
            liConfFpagoTypes.Add(WebLink_Enums.EnumDocumentType.FacturaDeAlbaran)
        End If
        liConfFpagoTypes.Add(WebLink_Enums.EnumDocumentType.Presupuesto)


        ' The loader receives the dataset, the employee and tender data, the unpaged total (or -1)
        ' and the list of document types.
        Return New PosDocumentsLoader(dsDocumentos,
                                      dsEmpleados.GetData(),
                                      dsFormasPagos.GetData(),
                                      lnTotalDocumentos,
                                      liConfFpagoTypes)
    End Function

End Class
