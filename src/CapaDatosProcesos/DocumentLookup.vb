Imports CapaUtil

''' <summary>
''' Reads the substitute invoices (FacturasSustitutivas) and the tickets they replace.
''' </summary>
Public Module DocumentLookup

    ''' <summary>
    ''' The substitute invoices of a date, series and customer range: one row per invoice and VAT
    ''' rate of the tickets it replaces.
    ''' </summary>
    Public Function ListadosFrasSustitutivas(ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal SerieInicial As String, ByVal SerieFinal As String, ByVal ClienteInicial As Decimal, ByVal ClienteFinal As Decimal) As DsListados.DtFraSustitutivasDataTable
        ' Customer codes are compared as an inclusive range on the substitute invoice header, not
        ' on the replaced tickets.
        Return LeerSustitutivas(FechaInicial, FechaFinal, SerieInicial, SerieFinal, "FacturasSustitutivas_Cabecera.Codigo_Cliente", ClienteInicial, ClienteFinal)
    End Function

    ''' <summary>
    ''' The substitute invoices of a date, series and number range, laid out as
    ''' ListadosFrasSustitutivas.
    ''' </summary>
    Public Function FacturasSustitutivas(ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal SerieInicial As String, ByVal SerieFinal As String, ByVal NumeroInicial As Decimal, ByVal NumeroFinal As Decimal) As DsListados.DtFraSustitutivasDataTable
        ' Here the inclusive range applies to the substitute invoice's own number, alongside the
        ' same date and series bounds.
        Return LeerSustitutivas(FechaInicial, FechaFinal, SerieInicial, SerieFinal, "FacturasSustitutivas_Cabecera.Numero", NumeroInicial, NumeroFinal)
    End Function

    ''' <summary>
    ''' Item1 is True when a substitute invoice replaces the ticket; Item2 and Item3 are then that
    ''' invoice's series and number.
    ''' </summary>
    Public Function DocumentoSustituido(ByVal Serie As String, ByVal Numero As Decimal) As Tuple(Of Boolean, String, Decimal)
        Dim Lineas As New DataTable
        Using Ta As New zTableAdapter
            ' Looks for any substitute invoice line that names this ticket's series and number,
            ' and fetches only that invoice's Serie and Numero columns.
            Ta.FillConParametros(Lineas, "Serie,Numero", "FacturasSustitutivas_Lineas", "Serie_FacturaSustituida = @Serie AND Numero_FacturaSustituida = @Numero",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie), New SqlClient.SqlParameter("@Numero", Numero)})
        End Using
        ' No matching line means no substitute invoice replaces the ticket, and the returned
        ' series and number carry no invoice.
        If Lineas.Rows.Count = 0 Then Return Tuple.Create(False, "", 0D)
        ' When several lines name the same ticket, only the first row returned is read.
        Return Tuple.Create(True, CStr(Lineas.Rows(0)("Serie")), CDec(Lineas.Rows(0)("Numero")))
    End Function

    Private Function LeerSustitutivas(ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal SerieInicial As String, ByVal SerieFinal As String, ByVal CampoRango As String, ByVal Desde As Decimal, ByVal Hasta As Decimal) As DsListados.DtFraSustitutivasDataTable
        ' Rows go into a fresh typed table, so a query that matches nothing returns that table
        ' with no rows.
        Dim Resultado As New DsListados.DtFraSustitutivasDataTable
        Dim Datos As New DataTable
        ' Customer details come from the substitute invoice header. Bases, rates and VAT amounts
        ' come from the replaced ticket's header, in five numbered slots.
        Dim Campos As String = "FacturasSustitutivas_Cabecera.Fecha, FacturasSustitutivas_Cabecera.Codigo_Cliente, FacturasSustitutivas_Cabecera.Nombre_Cliente, " &
                               "FacturasSustitutivas_Cabecera.CP_Cliente, FacturasSustitutivas_Cabecera.Poblacion_Cliente, FacturasSustitutivas_Cabecera.NIF_Cliente, " &
                               "Documentos_Cabecera.Base1, Documentos_Cabecera.Base2, Documentos_Cabecera.Base3, Documentos_Cabecera.Base4, Documentos_Cabecera.Base5, " &
                               "Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4, Documentos_Cabecera.IVA5, " &
                               "Documentos_Cabecera.Importe_IVA1, Documentos_Cabecera.Importe_IVA2, Documentos_Cabecera.Importe_IVA3, Documentos_Cabecera.Importe_IVA4, Documentos_Cabecera.Importe_IVA5"
        ' Inner joins drop any invoice without lines and any line whose replaced ticket is not
        ' found in Documentos_Cabecera. An invoice that replaces three tickets yields three joined
        ' rows.
        Dim Tablas As String = "FacturasSustitutivas_Cabecera INNER JOIN FacturasSustitutivas_Lineas ON FacturasSustitutivas_Cabecera.Serie = FacturasSustitutivas_Lineas.Serie AND FacturasSustitutivas_Cabecera.Numero = FacturasSustitutivas_Lineas.Numero " &
                               "INNER JOIN Documentos_Cabecera ON FacturasSustitutivas_Lineas.Serie_FacturaSustituida = Documentos_Cabecera.Serie AND FacturasSustitutivas_Lineas.Numero_FacturaSustituida = Documentos_Cabecera.Numero"
        ' Every bound is inclusive, and series are compared as text.
        Dim Filtro As String = "FacturasSustitutivas_Cabecera.Fecha >= @FechaInicial AND FacturasSustitutivas_Cabecera.Fecha <= @FechaFinal AND " &
                               "FacturasSustitutivas_Cabecera.Serie >= @SerieInicial AND FacturasSustitutivas_Cabecera.Serie <= @SerieFinal AND " &
                               CampoRango & " >= @Desde AND " & CampoRango & " <= @Hasta"
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Datos, Campos, Tablas, Filtro,
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@FechaInicial", FechaInicial), New SqlClient.SqlParameter("@FechaFinal", FechaFinal),
                                                                           New SqlClient.SqlParameter("@SerieInicial", SerieInicial), New SqlClient.SqlParameter("@SerieFinal", SerieFinal),
                                                                           New SqlClient.SqlParameter("@Desde", Desde), New SqlClient.SqlParameter("@Hasta", Hasta)}, "FacturasSustitutivas_Cabecera.Fecha")
        End Using

        ' Lines are not merged across tickets: two replaced tickets with the same rate give two
        ' output lines for the same invoice.
        For Each Fila As DataRow In Datos.Rows
            For n As Integer = 1 To 5
                ' Valor turns a null base into 0, so a null slot is skipped like a zero one;
                ' negative bases are kept.
                Dim Base As Decimal = Valor(Fila("Base" & n))
                If Base = 0 Then Continue For
                Dim Linea As DsListados.DtFraSustitutivasRow = Resultado.NewDtFraSustitutivasRow
                Linea.Base = Base
                Linea.PorcenIVA = Valor(Fila("IVA" & n))
                Linea.IVA = Valor(Fila("Importe_IVA" & n))
                ' Total is derived, not read: Base 100 with Importe_IVA 21 gives Total 121.
                Linea.Total = Linea.Base + Linea.IVA
                Linea.Nif_Cliente = Texto(Fila("NIF_Cliente"))
                Linea.Codigo_Cliente = Valor(Fila("Codigo_Cliente"))
                Linea.Nombre_Cliente = Texto(Fila("Nombre_Cliente"))
                Linea.CP_Cliente = Texto(Fila("CP_Cliente"))
                Linea.Poblacion_Cliente = Texto(Fila("Poblacion_Cliente"))
                ' A null date leaves Fecha unset on the output row.
                If Not IsDBNull(Fila("Fecha")) Then Linea.Fecha = CDate(Fila("Fecha"))
                Resultado.AddDtFraSustitutivasRow(Linea)
            Next
        Next
        Return Resultado
    End Function

    ''' <summary>
    ''' DBNull maps to 0; any other value goes through CDec, which throws if the value is not
    ''' numeric.
    ''' </summary>
    Private Function Valor(ByVal Dato As Object) As Decimal
        If IsDBNull(Dato) Then Return 0
        Return CDec(Dato)
    End Function

    ''' <summary>
    ''' DBNull maps to an empty string; any other value goes through CStr.
    ''' </summary>
    Private Function Texto(ByVal Dato As Object) As String
        If IsDBNull(Dato) Then Return ""
        Return CStr(Dato)
    End Function

End Module
